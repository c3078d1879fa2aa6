' Keeps SQL Server commands, two data adapters and a DataSet as form-level fields, alongside four
' string fields and an integer counter.
Imports System.Management

Public Class ReportStudentBrothersForm

    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Private orderString As String
    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter
    Private counter As Integer

End Class
