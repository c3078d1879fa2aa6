' Declares SQL command, adapter, dataset and two user-name fields for this partial form class.
Imports System.Media
Imports System.Data.SqlClient
Imports System.Net.Sockets

Partial Public Class OptionsChatForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    ''' <summary>
    ''' Public, unlike the other fields, so outside code can set it.
    ''' </summary>
    Public targetUser As String
    Private sourceUser As String
End Class
