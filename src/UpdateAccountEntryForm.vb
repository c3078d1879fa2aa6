' Holds form-wide SqlClient query objects, a result DataSet, and the filter, sort-order and
' selected-cell values.
Imports System.Data.SqlClient

Public Class UpdateAccountEntryForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    Dim dateCondition, entryNumberString As String
    Dim fromValue, toValue As Decimal
    Dim cellValue As String
    ''' <summary>
    ''' Byte fields can hold only 0 to 255.
    ''' </summary>
    Dim filterChoise, rowValue, columnValue As Byte
End Class
