' Declares a class with private fields for a SQL command, data adapter, dataset and sort string.
Imports System.Data.SqlClient
Public Class UpdateAccountAddingForm

    'current sqlCommand
    Private sqlCommand As SqlCommand

    'dataAdapters
    Private adapter As SqlDataAdapter

    'dataset
    Private dataSet As DataSet

    'sortValue
    Private sortValue As String

End Class
