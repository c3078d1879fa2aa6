' Holds the state of a form that uses SQL Server data-access objects, a decimal total, byte-sized
' choice and position fields, and public entry strings.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Public Class AddAccountEntryForm

#Region "global variables"
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim totalIn As Decimal
    Dim filterChoise As Byte
    ''' <summary>
    ''' Byte keeps both values within 0 to 255, so a larger row or column index cannot be stored
    ''' here.
    ''' </summary>
    Dim rowValue, columnValue As Byte
    Public entryType As String
    Public studentPayedString, accountBoxMoveString, accountInComeString As String
    Public accountAddingString, accountConvertStockString As String
#End Region
End Class
