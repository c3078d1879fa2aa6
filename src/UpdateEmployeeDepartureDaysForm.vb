' Holds SQL Server command, adapter and dataset objects plus public values for the form.
Imports System.Data.SqlClient
Public Class UpdateEmployeeDepartureDaysForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' Public, so code outside the class can read and set them.
    ''' </summary>
    Public code As Integer
    Public stepValue As Integer
    Public counter As Integer
    Public queryValue As String
    Public queryDate As Date

End Class
