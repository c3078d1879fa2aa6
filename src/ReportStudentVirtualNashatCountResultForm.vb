' Declares the private state of this partial form class: two SqlCommand and SqlDataAdapter pairs,
' a DataSet, several string values, an integer counter and a date condition string.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class ReportStudentVirtualNashatCountResultForm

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
