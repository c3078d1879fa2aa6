' Declares SQL Server data-access fields plus an integer code, two timer counters and a day
' string.
Imports System.Data.SqlClient

Partial Public Class AddImportEmployeePresenceFrom
    'Class scope variables
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim code As Integer
    Dim counterTimer1 As Integer
    Dim counterTimer2 As Integer
    Dim dayvalue As String

End Class
