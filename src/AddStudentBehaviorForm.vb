' Keeps two SQL Server command and adapter pairs, a dataset, a counter and a date condition string
' as fields of the form.
Imports System.Data.SqlClient

Public Class AddStudentBehaviorForm
    Dim sqlcommand As SqlCommand
    Dim statSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim statAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer
    Dim dateCondition As String

End Class
