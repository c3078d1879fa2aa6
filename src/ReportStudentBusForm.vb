' Declares private class state: three SqlCommand and SqlDataAdapter pairs, one DataSet and two
' String fields, sqlText and sqlTextPlus.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportStudentBusForm

    Private sqlcommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private sqlText As String
    Private sqlTextPlus As String
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
    Private citySqlCommand As SqlCommand
    Private cityAdapter As SqlDataAdapter

End Class
