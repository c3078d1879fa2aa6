' Holds SQL Server query state for the form: a main command, adapter and DataSet, three string
' values, and a second command and adapter pair.
Imports System.Data.SqlClient

Public Class ReportStudentUpdateDataForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private statValue As String
    Private classValue As String
    Private deptValue As String

    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
End Class
