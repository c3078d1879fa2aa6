' Holds one SQL command, adapter and DataSet, plus a string value.
Imports System.Data.SqlClient

Public Class UpdateSalersForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private nameValue As String

End Class
