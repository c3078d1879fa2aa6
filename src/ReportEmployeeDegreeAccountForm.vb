' Holds ADO.NET objects for querying SQL Server (command, data adapter, data set, command
' builder), plus string fields and an integer counter.
Imports System.Data.SqlClient
Public Class ReportEmployeeDegreeAccountForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private dateCondition As String
    Private dateCondition1 As String
    Private queryString As String
    Private OrderString As String
    Private commandBuilder As SqlCommandBuilder
    Private counter As Integer
End Class
