' Holds a SQL Server command, data adapter, dataset and three string fields at class level.
Imports System.Data.SqlClient
Public Class AddAccountEntryBoxMoveForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet


    Dim sortValue As String
    Dim dateCondition As String
    Dim recordNumberString As String
End Class
