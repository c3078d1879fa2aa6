' Declares a form class holding SQL Server data-access fields, a byte field and two integer codes.
Imports System.Data.SqlClient
Public Class UpdateEmployeePersonalDataForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Private change As Byte
    Private newCode As Integer
    Private oldCode As Integer
End Class
