' Declares a class holding SQL Server command, adapter and dataset references and three string
' fields, all Nothing until assigned.
Option Strict Off
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports QRCoder
Public Class AddAccountEntryInComeForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim dateCondition As String
    Dim sortValue As String
    Dim recordNumberstring As String

End Class
