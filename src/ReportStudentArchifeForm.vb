' Keeps a SQL Server connection, three commands, two data adapters and a DataSet as form-level
' fields, alongside a private string and an integer counter.
Imports System.Management

Public Class ReportStudentArchifeForm
    Dim outConnection As SqlClient.SqlConnection
    Dim sqlcommand As SqlClient.SqlCommand
    Dim webSqlcommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Private chooseValue As String
    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter
    Private counter As Integer

End Class
