' Keeps SQL Server command, adapter and DataSet objects, plus a sort string, as form-level fields
' available to all of the form's code.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Management
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class UpdateEmployeePresenceFPForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortString As String

    Dim sqlCommand3 As SqlCommand
    Dim adapter3 As SqlDataAdapter


End Class
