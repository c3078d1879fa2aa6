' Holds form-level SQL Server command, adapter, dataset and string fields.
Imports System.Data.SqlClient

Public Class ReportEmployeeS3Form

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    Dim archifeValue As String
End Class
