' Keeps form-wide fields for the class's members: SQL query objects plus string, date and counter
' values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class ReportStudentMissedDaysForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    ''' <summary>
    ''' Both dates start at DateTime.MinValue and counter at zero until some member assigns them.
    ''' </summary>
    Dim firstDate As DateTime
    Dim secondDate As DateTime
    Dim counter As Integer

    Dim filterValue As String
    Dim sorterValue As String

End Class
