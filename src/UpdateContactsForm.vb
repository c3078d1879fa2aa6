' Declares private fields for a SQL command, data adapter, dataset, table name and integer.
Imports System.Data.SqlClient

Public Class UpdateContactsForm

  Private sqlCommand As SqlCommand
  Private adapter As SqlDataAdapter
  Private dataSet As DataSet
  Private selectedTable As String
  Private number As Integer
End Class
