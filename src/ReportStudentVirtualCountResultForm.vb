' Holds the same SQL Server query state as ReportStudentUpdateDataForm, plus strings for query
' text, sort text and a date condition, and an integer counter.
Imports System.Data.SqlClient

Public Class ReportStudentVirtualCountResultForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private statValue As String
    Private classValue As String
    Private deptValue As String

    Private queryText As String
    Private sortText As String

    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter

    Private counterValue As Integer
    Private dateCondition As String

End Class
