Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

Public Class WebHelpDetailsForm
    ''' <summary>
    ''' Public String fields, so a caller may set them directly. Each stays Nothing until set, and
    ''' nothing here checks the values.
    ''' </summary>
    Public ticketId As String
    Public number As String
    Public department As String
    Public grade As String

    ' The SqlCommand object is declared at the form level so that 
    ' the SqlDataAdapter can access it.
    Dim sqlCommand As SqlCommand

    ' The SqlDataAdapter is declared at the form level so that the various
    ' methods can access it.
    Private adapter As SqlDataAdapter

    ' The dataSet is declared at the form level so that the various methods
    ' can access it.
    Private dataSet As DataSet

End Class
