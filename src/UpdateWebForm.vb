' Holds SQL Server connections, commands, adapters and a dataset as form-level fields shared by
' the class's members.
Imports System.Data.SqlClient
Public Class UpdateWebForm
    Dim inConnection As SqlConnection
    Dim outConnection As SqlConnection
    Dim inSqlCommand As SqlCommand
    Dim webSqlCommand As SqlCommand
    Dim webAdapter As SqlDataAdapter
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' Uninitialized DateTime fields start as DateTime.MinValue, and the Integer fields below start
    ''' at zero, until assigned.
    ''' </summary>
    Dim dateValue As DateTime
    Dim fromDate As DateTime
    Dim toDate As DateTime
    Dim counter As Integer
    Dim stepValue As Integer
End Class
