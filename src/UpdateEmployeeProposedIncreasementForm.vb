' Declares private instance fields for an ADO.NET SQL Server command, adapter and dataset, plus
' three strings, all starting as Nothing.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class UpdateEmployeeProposedIncreasementForm

	Dim sqlCommand As SqlCommand
	Dim adapter As SqlDataAdapter
	Dim dataSet As DataSet
	Dim orderString As String
	Dim columnName As String
	Dim selectedColumn As String

End Class
