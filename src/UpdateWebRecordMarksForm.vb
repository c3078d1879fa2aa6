' Declares private form-level fields for a SQL Server connection, commands, adapters and a data
' set.
Imports System.Data.SqlClient
Partial Public Class UpdateWebRecordMarksForm
    Dim outConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim sqlCommandWeb As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    ''' <summary>
    ''' Both integer fields start at zero until something assigns them.
    ''' </summary>
    Dim counter As Integer
    Dim subjectRecordNumber As Integer
End Class
