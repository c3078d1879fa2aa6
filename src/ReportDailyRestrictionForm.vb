' Declares a SQL connection, query objects, two counters and two strings as form-level fields,
' visible to every part of this partial class.
Imports System.Data.SqlClient
Imports System.Management

Partial Public Class ReportDailyRestrictionForm
    Dim treeConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim recordNumber As Integer
    Dim counter As Integer

    Dim stockName As String

    Dim dateCondetion As String
End Class
