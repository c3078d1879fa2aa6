' Holds the state of a money in/out total report form: a SqlCommand, adapter and DataSet for
' querying, plus Decimal fields named for each in and out category, their totals and a result.
Imports System.Data.SqlClient

Public Class ReportMoneyInOutTotalForm

#Region "Data members"
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    ''' <summary>
    ''' Every amount is Decimal, so sums stay exact in base 10 with no binary floating-point
    ''' rounding.
    ''' </summary>
    Private freeIn As Decimal
    Private freeOut As Decimal
    Private startIn As Decimal
    Private startOut As Decimal
    Private studentPayed As Decimal
    Private studentReturn As Decimal
    Private inCome As Decimal
    Private convertStockIn As Decimal
    Private remittance As Decimal
    Private totalIn As Decimal
    Private boxMove As Decimal
    Private under As Decimal
    Private convertStockOut As Decimal
    Private totalOut As Decimal
    Private result As Decimal

    ''' <summary>
    ''' Byte holds only 0 to 255.
    ''' </summary>
    Private counter As Byte

    Private accountStockValue As String
    Private autoRunValue As Boolean



#End Region

End Class
