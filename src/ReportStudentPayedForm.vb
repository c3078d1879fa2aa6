' Declares a class holding only private working state: SQL command, adapter and dataset
' references, Integer counters and sums, String selections and a two-dimensional Double array. It
' defines no methods.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Data
Public Class ReportStudentPayedForm
    ''' <summary>
    ''' Class-level Dim fields are Private, and these references stay Nothing until assigned.
    ''' </summary>
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim updateCheck As Boolean
    Dim found As Boolean
    Dim number As Integer
    ''' <summary>
    ''' Integer fields start at zero. Summing past 2,147,483,647 throws OverflowException, since
    ''' Visual Basic checks integer overflow by default.
    ''' </summary>
    Dim total As Integer
    Dim payed As Integer
    Dim lastFeesePayed As Integer
    Dim still As Integer
    Dim totalEducation As Integer
    Dim totalNashat As Integer
    Dim totalBooks As Integer
    Dim totalFathers As Integer
    Dim totalTotalEducation As Integer
    Dim totalOther As Integer
    Dim totalBus As Integer
    Dim totalLastFeese As Integer
    Dim totalTotal As Integer
    Dim totalPayed As Integer
    Dim totalStill As Integer
    Dim payedNashat As Integer
    Dim payedBooks As Integer
    Dim payedFathers As Integer
    Dim payedTotalEducation As Integer
    Dim payedOther As Integer
    Dim payedBus As Integer
    Dim payedLastFeese As Integer
    ''' <summary>
    ''' These strings start as Nothing, not as empty strings.
    ''' </summary>
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim requestValue As String
    Dim rowCount As Integer
    Dim timerValue As Integer
    Dim timerValue0 As Integer
    Dim querytString As String
    Dim studentChoice As String
    Dim totalValue As Double
    ''' <summary>
    ''' The array stays Nothing until it is sized with ReDim, so indexing it first throws
    ''' NullReferenceException.
    ''' </summary>
    Dim students(,) As Double


End Class
