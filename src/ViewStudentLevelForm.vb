' Holds form-level ADO.NET fields: a main command, adapter and DataSet, and a second
' command-adapter pair.
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class ViewStudentLevelForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim queryString As String
    Dim orderString As String

    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
