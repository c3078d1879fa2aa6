' Holds SQL Server command, adapter and dataset fields alongside three public values.
Imports System.Data.SqlClient

Public Class WebUpdateStudentAccountForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Public number As Integer
    Public englishStat As String
    Public classesValue As String

End Class
