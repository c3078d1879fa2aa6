' Declares form-level state for an intake-details report: command, adapter and dataset objects,
' string filter and ordering values, and running totals kept in both Integer and Decimal fields.
Imports System.Data.SqlClient
Imports cwrlib
Imports CrystalDecisions.CrystalReports.Engine
Public Class ReportStudentInTakeDetailsForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderValue As String
    Dim queryString As String
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim userNameValue As String
    Dim kindValue As String
    Dim toAccountValue As String
    ''' <summary>
    ''' These category totals are Integer, so they can hold only whole amounts, unlike the Decimal
    ''' paid and remaining fields below.
    ''' </summary>
    Dim totalNashat As Integer
    Dim totalBooks As Integer
    Dim totalFathers As Integer
    Dim totalTotalEducation As Integer
    Dim totalBusFreese As Integer
    Dim totalLastFeese As Integer
    Dim totalOther As Integer
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim dateCondition As String

    ''' <summary>
    ''' Decimal keeps paid amounts exact, including their fractional parts, with no floating-point
    ''' rounding.
    ''' </summary>
    Dim nashatPayed, booksPayed, totalEducationPayed, busFreesePayed, fathersPayed, otherPayed, lastFeesePayed As Decimal
    Dim counter As Integer
    Dim payed As Decimal
    Dim totalFeese As Decimal
    Dim lastPayed As Decimal
    Dim totalStill As Decimal
End Class
