' Holds private form-level state: one SQL Server connection, command, adapter, dataset, counter,
' an EsalClass reference and an item string.
Imports System.Data.SqlClient
Public Class ImportInvoiceForm

    Private invoiceConnection As SqlConnection
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer
    Private esalClass As EsalClass
    Private sqlItem As String
End Class
