' Declares class-level fields only: two SqlCommand and SqlDataAdapter pairs, a DataSet, strings, a
' Boolean starting False and an Integer starting at zero.
Imports System.Data.SqlClient
Public Class UpdateStudentIntensityForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim statusValue As String
    Dim updateValue As Boolean
    Dim timerValue As Integer
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
