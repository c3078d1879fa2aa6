' Declares private SQL command, adapter and data set fields, plus public fields that any code
' holding the form can read or assign.
Imports System.Data.SqlClient

Public Class UpdateAccountUnderRecordForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Public recordNumber As String
    Public MoneyValue As String
    Public DateValue As String
    Public RecieverKind As String
    Public RecieverName As String
    Public description As String
    Public FromAccount As String
    Public Encho As String
    Public backDate As String
    ''' <summary>
    ''' The only non-string public field; it is False until assigned.
    ''' </summary>
    Public comeBack As Boolean

End Class
