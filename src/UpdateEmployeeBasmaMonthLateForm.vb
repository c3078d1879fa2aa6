' Declares private, form-level fields holding SQL Server access objects and working values.
Imports System.Data.SqlClient

Public Class UpdateEmployeeBasmaMonthLateForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim dateCondition As String
    ''' <summary>
    ''' As a Byte, this value can only range from 0 to 255.
    ''' </summary>
    Dim monthValue As Byte
    Dim counter As Integer
    Dim permissionValue As Integer
    Dim employeeBasma As DataTable
    Dim recordNumber As Decimal
    Dim choiseValue As Boolean
End Class
