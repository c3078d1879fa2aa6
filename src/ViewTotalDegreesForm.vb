' Holds form-level ADO.NET fields for querying SQL Server: a command, adapter and DataSet, several
' string fields, and a separate command-adapter pair.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class ViewTotalDegreesForm
    Dim sqlCommand As SqlCommand
    Dim Adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim sqlText As String
    Dim filterText As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
