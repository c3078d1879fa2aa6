' Holds the form's private fields for SQL Server access: a command, data adapter and DataSet,
' string fields for query parts, and integer counters.
Imports System.Data.SqlClient

Public Class ReportStudent12Form

    ''' <summary>
    ''' Class-level Dim fields are Private; object and String fields start as Nothing and Integer
    ''' fields start at 0.
    ''' </summary>
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim QueryText As String
    Dim statusText As String
    Dim SortText As String
    Dim SqlText As String
    Dim codeText As String
    Dim timerValue As Integer
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim x As Integer
    Dim Boys As Integer
    Dim Girls As Integer
    Dim Moslem As Integer
    Dim Other As Integer

    Dim sqlSource As String
    Dim sqlValue As String

    ''' <summary>
    ''' A second command and adapter pair, separate from the first, so two queries can be held at
    ''' once.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
