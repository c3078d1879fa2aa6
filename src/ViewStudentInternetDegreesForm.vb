' Holds form-level fields for SQL queries: a main and a stat command/adapter pair, a DataSet,
' query and order strings, and a counter.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Runtime.CompilerServices
Public Class ViewStudentInternetDegreesForm

    Dim sqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter

    Dim dataSet As DataSet

    Dim queryString As String

    Dim orderString As String

    Dim statSqlCommand As SqlCommand

    Dim statAdapter As SqlDataAdapter

    Dim counter As Integer
End Class
