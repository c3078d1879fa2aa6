' Form state held as fields: one SQL Server command, a data adapter, a data set, and two string
' values.
Imports System.Data.SqlClient

Public Class UpdateStoreRebateItemsForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private adderType As String
    Private codeValue As String

End Class
