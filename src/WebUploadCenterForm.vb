' Form state only: SQL commands, adapter, dataset, connection, URL and FTP strings, two public
' strings and two integers, none initialised, so each starts as Nothing or zero.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Management
Imports System.Net.Mail

Public Class WebUploadCenterForm

    Private inSqlCommand As SqlCommand
    Private outSqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private outConnection As SqlConnection
    Private urlValue As String
    Private ftpUserName As String
    Private ftpPassword As String
    Private counter As Integer
    Public urlString As String
    Public linkString As String
    Private recordNumber As Integer

End Class
