' Holds private fields for a SQL command, data adapter, DataSet and string.
Imports System.Data.SqlClient

Public Class ReportEmployeeNamesForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
End Class
