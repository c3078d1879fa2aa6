' Form class keeping SQL Server command, adapter, dataset and sort-text fields.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class UpdateAccountBoxMoveForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortValue As String
End Class
