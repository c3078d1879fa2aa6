' Declares the state of a store report form: ADO.NET objects for filling a DataSet from SQL
' Server, a counter, a date condition string and paired in and out decimal values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportStoreForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer
    Private dateCondition As String
    Private ZeroValue As String
    ''' <summary>
    ''' Decimal stores these values in base ten, so fractional amounts avoid binary floating-point
    ''' rounding.
    ''' </summary>
    Private inAccountValue As Decimal
    Private outAccountValue As Decimal
    Private InEntryValue As Decimal
    Private OutEntryValue As Decimal
    Private InFinalValue As Decimal
    Private outFinalValue As Decimal

End Class
