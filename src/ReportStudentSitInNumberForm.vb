' Declares the form's fields: SQL Server command, adapter, DataSet and SqlCommandBuilder objects,
' plus String, Integer and Random fields.
Imports System.Data.SqlClient

Public Class ReportStudentSitInNumberForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet  As DataSet
    Dim command As SqlCommandBuilder
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    ''' <summary>
    ''' Declared without New, so it stays Nothing until it is assigned.
    ''' </summary>
    Dim random As System.Random
    Dim sqlText As String
    Dim filterText As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim counter As Integer
    Dim schoolShortCut As String
End Class
