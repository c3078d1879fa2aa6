' Holds a form's SQL Server state: one connection, paired in and out commands and adapters, a
' DataSet, and student details.
Imports System.Data.SqlClient

Public Class WebStudentCloudUpdateForm
    Private outConnection As SqlConnection
    Private inSqlCommand As SqlCommand
    Private outSqlCommand As SqlCommand
    Private inAdapter As SqlDataAdapter
    Private outAdapter As SqlDataAdapter
    Private dataSet As DataSet
    Private orderString As String
    Private counter As Integer
    Private studentNumber As String
    Private studentName As String
End Class
