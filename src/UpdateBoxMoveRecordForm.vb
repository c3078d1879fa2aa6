' Declares a form class that holds one record's values as public string fields, keyed by
' recordNumber, plus private SQL Server command, adapter and data set objects.
Imports System.Data.SqlClient
Public Class UpdateBoxMoveRecordForm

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
    Public accountCode As String

    ''' <summary>
    ''' Private, so only code inside this class can use these database objects.
    ''' </summary>
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

End Class
