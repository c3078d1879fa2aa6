' Holds form-level state: SQL Server command, adapter and DataSet objects, filter and sort
' strings, an integer, and a mail message with its address.
Imports System.Data.SqlClient
Imports System.Net.Mail


Public Class ViewEmailForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim sortText As String
    Dim value As Integer

    Dim mail As MailMessage
    Dim mailAddress As String

    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
