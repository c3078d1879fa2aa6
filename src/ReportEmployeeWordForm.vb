' Declares fields for a SQL command, data adapter, data set and order string.
Imports System.Data.SqlClient

Public Class ReportEmployeeWordForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private orderString As String

End Class
