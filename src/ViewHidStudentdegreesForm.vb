' Holds form-level state for database work: separate main, web and stat commands, two adapters, a
' DataSet and DataTable, and stat, class and dept string values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports Cwrlib

Public Class ViewHidStudentdegreesForm

    Private sqlCommand As SqlCommand
    Private webSqlCommand As SqlCommand
    Private statSqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private statAdapter As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private table As DataTable
    Private counter As Integer
    ''' <summary>
    ''' As a Byte, status can hold only 0 to 255.
    ''' </summary>
    Private status As Byte
    Private webCheck As Boolean
    Private webConnectionString As String

End Class
