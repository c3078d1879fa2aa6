' Declares the two SQL command and adapter pairs, dataset, counter, mail message and address
' fields used to send email.
Imports System.Net.Mail

Partial Public Class WebEmailSenderForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim mainSqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim mainAdapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer
    Dim mail As MailMessage

    Private mailAddress As String
End Class
