' Holds private SQL Server connection, command, adapter and dataset fields plus a counter, with no
' methods.
Imports System.Security.Permissions
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Public Class ReportProfessorBookForm

    Dim treeconnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer

End Class
