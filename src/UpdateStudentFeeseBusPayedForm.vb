' Declares class-wide state for SQL Server access through ADO.NET: a command, an adapter with its
' DataSet, and string and decimal values that every member of the class can share.
Imports System.Data.SqlClient

Public Class UpdateStudentFeeseBusPayedForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortString As String
    Dim queryString As String
    Dim StatValue As String
    Dim ClassValue As String
    Dim DeptValue As String
    Dim itemValue As String
    Dim studentNameValue As String
    Dim EnchoValue As String
    Dim totalIn As Decimal
    Dim esalString As String
End Class
