' Declares form-level fields for a SQL command, data adapter and data set, plus a separate
' statSqlCommand and statAdapter pair.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class ReportStudentClassForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
