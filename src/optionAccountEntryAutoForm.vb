' Keeps a SQL Server command, data adapter, dataset and two integer fields at form level.
Imports System.Data.SqlClient
Partial Public Class optionAccountEntryAutoForm


    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim steps As Integer
    Dim counter As Integer


End Class
