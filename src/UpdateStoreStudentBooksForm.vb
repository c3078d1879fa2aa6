' Declares instance fields for SQL Server commands, data adapters, a dataset and query strings.
Imports System.Data.SqlClient
Public Class UpdateStoreStudentBooksForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' All five strings start as Nothing until something assigns them.
    ''' </summary>
    Dim statValue, classValue, deptValue, queryText, sortText As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
