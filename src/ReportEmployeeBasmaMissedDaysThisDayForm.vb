' Holds the SQL Server command, adapter, dataset and query and sort strings as fields, so every
' member of the class can share them.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports cwrlib

Public Class ReportEmployeeBasmaMissedDaysThisDayForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText As String
    Dim queryText As String
End Class
