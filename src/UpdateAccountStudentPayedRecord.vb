' Declares private ADO.NET objects and public fields that other code can set or read directly.
Imports System.Data.SqlClient

Partial Public Class UpdateAccountStudentPayedRecord

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Public recordNumber As Integer
    Public esal As Integer
    Public dateValue As Date
    Public itemValue As String
    Public enchoValue As String
End Class
