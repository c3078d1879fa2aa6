Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
''' <summary>
''' Partial class; its filter controls, totals boxes, grid and copy menu are declared in the
''' designer file.
''' </summary>
Public Class ReportStudentReliefDetailsForm

    'Set Variable Link To DB
    Private sqlCommand As SqlCommand
    Private statSqlCommand As SqlCommand

    'Set Variable Link To DB
    Private adapter As SqlDataAdapter
    Private statAdapter As SqlDataAdapter

    'Undefined DataSet
    Private dataSet As DataSet

    'Undefined String
    Private sortValue, QueryValue, archifeValue As String

End Class
