' Declares form-level SQL Server connection, two command, adapter, dataset and four string fields.
Imports System.Data.SqlClient

Public Class ReportEmployeeBasmaMissedDayForm
    Dim outConnection As SqlConnection
    Dim sqlCommand, outSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText, queryText, orderString, filterString As String

End Class
