' Declares form-level fields only: two SqlCommand and SqlDataAdapter pairs, a DataSet, several
' strings and integers. Every member of the form instance shares them, and they stay Nothing or
' zero until assigned.
Imports System.Data.SqlClient
Public Class UpdateStudentIdNumberForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim QueryText As String
    Dim SortText As String
    Dim SqlText As String
    Dim timerValue As Integer
    Dim x As Integer
    Dim Boys As Integer
    Dim Girls As Integer
    Dim Moslem As Integer
    Dim Other As Integer
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim counter As Integer
    Dim choise As String

End Class
