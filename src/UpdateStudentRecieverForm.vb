Imports System.Data.SqlClient
Public Class UpdateStudentRecieverForm
    ''' <summary>
    ''' As fields, the command, adapter and DataSet last as long as the form instance, not one
    ''' method call.
    ''' </summary>
    Private sqlcommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private QueryText As String
    Private SortText As String
    Private SqlText As String
    Private timerValue As Integer
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private x As Integer
    ''' <summary>
    ''' At class level Dim declares private fields, like Private, and these Integer fields start at
    ''' zero until assigned.
    ''' </summary>
    Dim Boys As Integer
    Dim Girls As Integer
    Dim Moslem As Integer
    Dim Other As Integer
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
End Class
