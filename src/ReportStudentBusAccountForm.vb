' Declares private class state: one SqlCommand, SqlDataAdapter and DataSet, a second command and
' adapter pair, a Boolean flag, an Int32 counter and six String fields.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class ReportStudentBusAccountForm

    Private sqlcommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private account As Boolean
    Private city, busAccountCity As String
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
    Private counter As Int32
    Private statValue, classValue, deptValue As String
    Private sqlText As String

End Class
