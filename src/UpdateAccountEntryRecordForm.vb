' Declares this form's SQL Server command, adapter and dataset, a decimal total, byte-sized choice
' fields, and public entry strings and record number.
Imports System.Data.SqlClient

Partial Public Class UpdateAccountEntryRecordForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim totalIn As Decimal
    ''' <summary>
    ''' Byte fields hold only 0 to 255.
    ''' </summary>
    Dim filterChoise As Byte
    Dim rowValue As Byte
    Dim columnValue As Byte

    Public entryType, studentPayedString, accountBoxMoveString, accountInComeString, accountAddingString, accountConvertStockString As String
    Public recordNumber As Integer
End Class
