' Keeps the form's shared state in fields: SQL commands, adapters, a public dataset and print
' string, integer counters, and mouse points.
Imports System.Data.SqlClient
Imports System.Management
Imports QRCoder
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Public Class UpdateStudentStudiesdataForm


    Public con As Integer
    Dim adapter As SqlDataAdapter
    Public dataSet As DataSet
    Dim sqlcommand As SqlCommand
    Public printValue As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

    Dim counter As Integer
    Dim clickCount As Integer

    Dim bRubberBandingOn As Boolean
    ''' <summary>
    ''' Each Point starts at (0,0).
    ''' </summary>
    Dim pClickStart, pClickStop, pNow As Point

End Class
