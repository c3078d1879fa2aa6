' Declares a class holding SQL Server command, adapter, dataset and string fields.
Imports System.Data.SqlClient

Public Class DeleteAdderForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim nameValue As String
End Class
