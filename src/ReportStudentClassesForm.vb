' Holds form-level state: a SQL command, adapter and data set, a second stat command and adapter
' pair, and string fields for stat, class, dept and language values plus query and sort text.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportStudentClassesForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim queryText As String
    Dim sortText As String
    Dim languageValue As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
