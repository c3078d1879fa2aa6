' Declares private SQL Server command, adapter, DataSet and string fields for this class.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class UpdateAdderForm

    Dim sqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter

    Dim dataSet As DataSet

    Dim nameValue As String
End Class
