' Declares SQL query objects, two string values and a counter as form-level fields.
Imports System.Data.SqlClient

Public Class ReportEmployeeAllowedDaysForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderValue As String
    Dim insuranceValue As String
    Dim counter As Integer
End Class
