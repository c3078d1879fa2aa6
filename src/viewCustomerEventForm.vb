' Declares class-level fields: a SqlCommand, SqlDataAdapter, DataSet, integers and strings.
Imports System.Data.SqlClient
Public Class viewCustomerEventForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' The only field declared Public, so code outside the class can read or set it.
    ''' </summary>
    Public mobile As String
    Dim startPoint, endPoint, counter As Integer
    Dim stringValue As String
    Dim index As Integer
    Dim charFrom As Integer

End Class
