' Declares SQL Server command, data adapter and DataSet fields for this partial form class.
Imports System.Data
Imports System.Drawing.Printing

Partial Public Class ReportStudentRecordedForm
    ''' <summary>
    ''' Declared without New, so each field stays Nothing until assigned.
    ''' </summary>
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet

End Class
