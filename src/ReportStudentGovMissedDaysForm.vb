' Declares form-level database objects: a main command, adapter and dataset, a separate stat
' command and adapter, and query text.
Imports System.Data.SqlClient
Public Class ReportStudentGovMissedDaysForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim queryString As String
End Class
