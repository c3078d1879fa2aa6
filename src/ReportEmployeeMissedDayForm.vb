' Declares class-level SQL Server connection, command, adapter and dataset fields, plus string
' fields for sort, query, order and filter text.
Imports System.Data.SqlClient
Imports QRCoder
Imports CrystalDecisions.CrystalReports.Engine
Public Class ReportEmployeeMissedDayForm
    Dim outConnection As SqlConnection
    ''' <summary>
    ''' One statement declares two separate SqlCommand fields, and each starts as Nothing.
    ''' </summary>
    Dim sqlCommand, outSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText As String
    Dim queryText As String
    Dim orderString As String
    Dim filterString As String
End Class
