' Declares two SQL Server command and adapter pairs, one pair prefixed "search", plus a shared
' dataset and integer counter.
Imports System.Data.SqlClient

Public Class AddAccountAmortizationForm

    Private sqlCommand, searchSqlCommand As SqlCommand
    Private adapter, searchAdapter As SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer

End Class
