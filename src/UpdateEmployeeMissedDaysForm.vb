' Holds the form's SQL Server command, adapter and DataSet, plus integer, double, string and date
' working values, all as fields.
Imports System.Data.SqlClient

Public Class UpdateEmployeeMissedDaysForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    ''' <summary>
    ''' Public, unlike the other fields, so code outside the form can read or set these three
    ''' values.
    ''' </summary>
    Public code As Integer
    Public queryValue As String
    Public queryDate As Date
    Private counter As Integer
    Private allowedValue As Integer
    Private allowedStill As Integer
    Private allowedBefore As Integer
    Private realMissed As Double
    Private bookMissed As Double
    Private allowedMissed As Double
    Private dayName As String
    Private employeeDate As Date

End Class
