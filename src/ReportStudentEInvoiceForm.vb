' Declares private form state for SQL Server access: one connection, two command/adapter pairs, a
' DataSet and two query strings.
Imports System.Data
Imports System.Data.SqlClient
Public Class ReportStudentEInvoiceForm
    Dim invoiceConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim statSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim statAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sqlValue As String
    Dim orderByValue As String
End Class
