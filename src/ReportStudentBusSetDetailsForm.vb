' Declares the SQL Server command, adapter and dataset fields and the filter strings for a student
' bus details report.
Imports System.Data.SqlClient

Public Class ReportStudentBusSetDetailsForm

    Dim sqlCommand As SqlCommand
    Dim statSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim statAdapter As SqlDataAdapter
    Dim dataSet As DataSet

    ''' <summary>
    ''' These strings stay Nothing until assigned.
    ''' </summary>
    Dim sortValue, statValue, classValue, deptValue As String
End Class
