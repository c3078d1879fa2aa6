' Form-level ADO.NET fields plus a student name and an Integer number, which starts at zero.
Imports System.Data.SqlClient

Public Class AddStudentRecievedBooks
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim queryString, orderString As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim number As Integer
    Dim studentName As String
End Class
