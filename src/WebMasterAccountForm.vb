' Declares a form class with a web connection and two commands, a data adapter and dataset, two
' counters, several string fields and a Boolean flag.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports cwrlib

Public Class WebMasterAccountForm

    Dim webConnection As SqlConnection
    Dim sqlCommand, webSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim count As Integer

    Dim counter As Integer

    Dim RN As Integer
    Dim stateValue As String
    Dim ClassValue As String
    Dim DeptValue As String
    Dim ClassesValue As String
    Dim NumberValue As String
    Dim englishNameValue As String
    Dim nameValue As String
    Dim schoolShortCut As String
    Dim webCheck As Boolean
End Class
