' Holds the form's state as fields: SQL Server command, adapter and DataSet objects, plus Integer
' and String fields.
Imports System.Data.SqlClient
Public Class ReportStudentReliefForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim updateValue As Boolean
    Dim Education As Integer
    Dim discount As Integer
    Dim discountValue As Integer
    Dim total As Integer
    Dim totalTotal As Integer
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    ''' <summary>
    ''' A second command and adapter pair, kept apart from sqlCommand and adapter.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim orderText As String
End Class
