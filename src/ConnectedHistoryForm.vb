' Holds the form's query state: two SQL commands, an adapter and data set, a counter, and strings
' for ordering, a date condition and filter values.
Imports System.Data.Sql
Imports System.Windows
Imports System.IO.Path
Imports System.Data.SqlClient
Public Class ConnectedHistoryForm
    Private sqlCommand As SqlCommand
    Private sqlCommandWeb As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer
    Private orderString As String
    Private dateCondition As String
    Private kindValue As String
    Private stateValue As String
    Private classesValue As String
    Private codeValue As String
    Private nameValue As String
End Class
