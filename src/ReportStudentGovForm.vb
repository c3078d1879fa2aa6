' Holds private form state: two SQL Server command/adapter pairs, one DataSet, four strings and a
' flag, all starting as Nothing or False.
Imports System.Data
Imports System.Data.SqlClient
Public Class ReportStudentGovForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim queryString As String
    Dim updateValue As Boolean
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
