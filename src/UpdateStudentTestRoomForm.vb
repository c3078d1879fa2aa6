' Holds class-level state for SQL Server queries: a command, a data adapter and a DataSet, plus
' strings for query text, sort text and selected values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Public Class UpdateStudentTestRoomForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim queryText As String
    Dim sortText As String
    Dim roomValue As String
    ''' <summary>
    ''' A second command and adapter pair, kept apart from sqlCommand and adapter.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
