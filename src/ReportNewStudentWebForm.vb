' Declares a class whose only members are private SQL Server data-access fields, an order string
' and a counter.
Imports System.Security.Permissions
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Public Class ReportNewStudentWebForm

    Dim outConnection As SqlConnection
    Dim inSqlCommand As SqlCommand
    Dim outSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    ''' <summary>
    ''' Until assigned, the counter starts at zero and the object fields at Nothing.
    ''' </summary>
    Dim counter As Integer

End Class
