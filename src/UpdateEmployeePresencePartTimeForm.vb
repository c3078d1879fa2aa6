' Declares form-level SQL Server fields: a command, data adapter, data set and sort string, plus a
' second command and adapter pair.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class UpdateEmployeePresencePartTimeForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortString As String

#Region "objects for special working place where the"
    Private sqlCommand3 As SqlCommand
    Private adapter3 As SqlDataAdapter

#End Region
End Class
