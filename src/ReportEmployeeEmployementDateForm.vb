' Declares private class-level SQL Server command, data adapter, dataset and orderString fields
' that every member of this form class shares.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports StudentManagement.MajorFunctions

Public Class ReportEmployeeEmployementDateForm


    'sql
    Private sqlCommand As SqlCommand

    'adapter
    Private adapter As SqlDataAdapter

    'dataset
    Private dataSet As DataSet

    'string
    Private orderString As String

End Class
