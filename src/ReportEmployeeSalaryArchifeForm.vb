' Keeps the form's SQL Server command, adapter and data set as fields, along with text filter
' values and an integer counter.
Imports System.Data.SqlClient

Public Class ReportEmployeeSalaryArchifeForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Private bankCheck As String
    Dim insuranceValue As String
    Dim levelValue As String
    Dim monthValue As String
    Dim queryString As String
    Private counter As Integer
End Class
