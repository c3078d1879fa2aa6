' Declares a form class that holds one account income record's values in public string fields,
' beside SQL command, adapter and dataset fields for database work.
Imports System.Data.SqlClient
Public Class UpdateAccountIncomeRecordForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    ''' <summary>
    ''' Every record value is a String, including money and date, so these fields do no type
    ''' checking themselves.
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
    Public toAccount As String
    Public Encho As String
    Public master As String
    Public slave As String
    Public branch As String
    Public accountCode As String
End Class
