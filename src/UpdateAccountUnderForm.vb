' Declares form-level fields for a SQL command, data adapter, data set and sort string.
Imports System.Data.SqlClient

Public Class UpdateAccountUnderForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim sortValue As String

End Class
