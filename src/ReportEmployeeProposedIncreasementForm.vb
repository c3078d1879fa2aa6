' Declares this form's private SQL command, data adapter, data set and two string fields.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Public Class ReportEmployeeProposedIncreasementForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private orderString As String
    Private columnName As String

End Class
