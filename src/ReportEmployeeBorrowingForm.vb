' Declares a report form's SQL command, adapter, DataSet and two query-text fields.
Imports System.Data.SqlClient
Public Class ReportEmployeeBorrowingForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private query As String
    Private orderValue As String

End Class
