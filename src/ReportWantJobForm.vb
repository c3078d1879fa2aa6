' Holds SQL Server command, adapter and dataset fields, plus an ordering string and a counter.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class ReportWantJobForm
    Dim sqlCommand As SqlCommand
    Dim sqlCommandWeb As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    Dim counter As Integer

End Class
