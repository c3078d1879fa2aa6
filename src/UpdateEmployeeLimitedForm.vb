' Declares private fields for a SQL Server command, data adapter, dataset and three strings.
Imports System.Data.SqlClient

Public Class UpdateEmployeeLimitedForm

    Private sqlCommand As SqlCommand
    Private dataSet As DataSet
    Private adapter As SqlDataAdapter
    Private orderString As String
    Private fromColumn As String
    Private inColumn As String

End Class
