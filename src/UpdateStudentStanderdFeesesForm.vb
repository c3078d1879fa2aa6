' Declares form-level SQL Server command, adapter and dataset fields, plus string fields holding
' stat, class, department, query and sort values.
Imports System.Data.SqlClient
Partial Public Class UpdateStudentStanderdFeesesForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private queryText As String
    Private sortText As String

    Private numberString As String
    ''' <summary>
    ''' A second command and adapter pair, kept as fields separate from the ones declared above.
    ''' </summary>
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
End Class
