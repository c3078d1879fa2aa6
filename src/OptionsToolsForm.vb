' Declares form-level fields for a selected string, a SQL Server connection, two commands, an
' adapter and a dataset.
Imports System.Data.SqlClient

Public Class OptionsToolsForm

    Dim selectedValue As String

    Dim webConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim webSqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
