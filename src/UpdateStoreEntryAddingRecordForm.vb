' Declares a form's database fields: two SqlCommand objects, an adapter, a DataSet and byte
' row/column values.
Imports System.Data.SqlClient

Public Class UpdateStoreEntryAddingRecordForm

    Private sqlCommand As SqlCommand
    Private sqlCommand2 As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private columnValue, rowValue As Byte

End Class
