' Declares SQL Server command, data adapter, dataset and sort-string fields for this form.
Imports System.Data.SqlClient

Partial Public Class OptionActivityLogForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private sortValue As String

End Class
