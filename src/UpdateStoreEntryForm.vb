' Declares a form's fields: one SqlCommand, adapter and DataSet, plus string, decimal and byte
' values.
Imports System.Data.SqlClient

Public Class UpdateStoreEntryForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private orderString As String
    Private dateCondition As String
    Private fromValue, toValue As Decimal
    Private entryNumberString As String
    Private cellValue As String


    Private filterChoise As Byte

    ''' <summary>
    ''' As Byte, these hold only 0 to 255, so a larger row or column index cannot be stored.
    ''' </summary>
    Private rowValue, columnValue As Byte

End Class
