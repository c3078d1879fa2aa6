' Declares a report form's state: two separate SQL command and adapter pairs, one DataSet, string
' filter values, a month byte, a counter, a result table and four flags.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class ReportEmployeeBasmaSalaryForm

    Private sqlCommand As SqlCommand
    Private sqlCommandWeb As SqlCommand

    Private adapter, adapterWeb As SqlDataAdapter
    Private dataSet As DataSet

    Private insuranceValue As String
    Private levelValue As String
    Private departmentValue As String
    Private bankCheck As String
    Private minasCode As String
    Private dateCondition As String
    Private monthValue As Byte
    Private counter As Integer

    Private employeeBasmaSalary As DataTable
    ''' <summary>
    ''' Each of the four flags starts as False until assigned.
    ''' </summary>
    Private salaryDays As Boolean
    Private salaryLate As Boolean
    Private salaryDeparture As Boolean
    Private salaryCut As Boolean

End Class
