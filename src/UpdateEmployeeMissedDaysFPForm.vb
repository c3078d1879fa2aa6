' Declares form-level SQL client objects, data tables and scalar fields, and nothing here assigns
' or reads them.
Imports System.Data.SqlClient
Public Class UpdateEmployeeMissedDaysFPForm
    Dim sqlCommand As SqlCommand
    Dim mainSqlCommand As SqlCommand
    Dim casualSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim casualAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim dateCondition As String
    ''' <summary>
    ''' As a Byte this holds only 0 through 255, so assigning anything outside that range overflows.
    ''' </summary>
    Dim monthValue As Byte
    Dim counter As Integer

    Dim employeeBasma As DataTable
    Dim daysTable As DataTable
    Dim employeeBasmaVacationFP As DataTable
    Dim recordNumber As Decimal
End Class
