' Holds two SQL connections, two commands, one adapter and one DataSet privately; only code is
' public.
Imports System.Data.SqlClient

Public Class WebUpdateEmployeeAccountFrom
    Private inConnection, outConnection As SqlConnection
    Private sqlCommand, sqlCommandWeb As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Public code As Integer
End Class
