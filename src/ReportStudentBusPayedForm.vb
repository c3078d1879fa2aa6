' Declares the SQL Server command, adapter and dataset fields, filter strings and integer counters
' for a student bus payment report form.
Imports System.Data.SqlClient
Public Class ReportStudentBusPayedForm

    Dim sqlcommand As SqlCommand
    Dim statSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim statAdapter As SqlDataAdapter
    Dim dataSet As DataSet


    Dim statValue, classValue, deptValue, busValue, timeValue, requestValue, busColumn As String
    ''' <summary>
    ''' These integer counters default to zero until assigned.
    ''' </summary>
    Dim Wanted, payed, still As Integer

    Dim queryString As String
End Class
