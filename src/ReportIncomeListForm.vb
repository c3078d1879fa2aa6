' Declares fields for a SQL command, data adapter, data set, counter and date condition string.
Imports System.Data.SqlClient

Public Class ReportIncomeListForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer
    Private dateCondition As String

End Class
