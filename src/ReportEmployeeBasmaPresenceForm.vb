' Holds form-level state for SQL Server queries: a command, adapter, DataSet, and query, sort and
' filter text.
Imports System.Data.SqlClient
Public Class ReportEmployeeBasmaPresenceForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText As String
    Dim queryText As String
    Dim orderString As String
    Dim filterString As String
    Dim sortingType As String
    Dim counter As Integer
    Dim archifeValue As Byte
End Class
