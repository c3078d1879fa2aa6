' Holds private ADO.NET state for SQL Server access: a connection, command, adapter and data set,
' plus two integers and three strings.
Imports System.Data.SqlClient

Public Class EsalClass
    Private invoiceConnection As SqlConnection
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private nashatSerial As Integer
    Private educationSerial As Integer
    Private studyYear As String
    Private invoiceKind As String
    Private schoolShortCut As String
End Class
