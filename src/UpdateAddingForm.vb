' Declares private SQL Server command, adapter and DataSet fields for this class.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class UpdateAddingForm


    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet


End Class
