' Declares the state of a report form: ADO.NET objects for filling a DataSet from SQL Server, plus
' sort, date, numeric range and cell-position filter values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class ReportRootForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private orderString As String
    Private dateCondition As String
    Private fromValue As Decimal
    Private toValue As Decimal
    Private entryNumberString As String
    Private cellValue As String
    ''' <summary>
    ''' Byte limits these three values to the range 0 through 255.
    ''' </summary>
    Private filterChoise As Byte
    Private rowValue As Byte
    Private columnValue As Byte

End Class
