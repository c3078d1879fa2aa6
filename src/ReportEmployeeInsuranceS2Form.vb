' Declares a class that holds a SQL Server command, a data adapter, a dataset and two string
' fields at class level.
Imports System.Exception
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Public Class ReportEmployeeInsuranceS2Form
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    Dim columnName As String


End Class
