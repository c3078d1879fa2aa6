' Declares private SQL command, adapter, data set and sort-string fields for this form.
Imports System.Data.SqlClient

Partial Public Class UpdateAccountIncomeForm

#Region " Fields"

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private sortValue As String

#End Region

End Class
