' Declares a form class with private SQL client fields and public string fields that carry one
' record's values.
Imports System.Data.SqlClient

Public Class UpdateAccountAddingRecordForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' These fields are public, so any caller can set them, and money and date values are kept as
    ''' plain text.
    ''' </summary>
    Public recordNumber As String
    Public MoneyValue As String
    Public BillNumber As String
    Public DateValue As String
    Public RecieverKind As String
    Public RecieverName As String
    Public ItemDetails As String
    Public AccountNumber As String
    Public AccountTreeNumber As String
    Public FromAccount As String
    Public Encho As String
    Public master As String
    Public slave As String
    Public branch As String

End Class
