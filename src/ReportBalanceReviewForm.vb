' Class holding ADO.NET query state (a command, adapter and DataSet) with counters and paired
' in/out Decimal amounts.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Printing
Public Class ReportBalanceReviewForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer
    Private rootLevel As Integer
    Private dateCondition As String
    Private ZeroValue As String
    ''' <summary>
    ''' The Decimal fields start at zero and the String fields start at Nothing until assigned.
    ''' </summary>
    Private inAccountValue As Decimal
    Private outAccountValue As Decimal
    Private InEntryValue As Decimal
    Private OutEntryValue As Decimal
    Private InFinalValue As Decimal
    Private outFinalValue As Decimal
    Private inFinalTotal As Decimal
    Private outFinalTotal As Decimal

End Class
