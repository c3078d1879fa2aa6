Imports System.Data.SqlClient

''' <summary>
''' EDITS ONE EXISTING INCOME RECORD, CHOSEN BY RECORDNUMBER FROM SEARCH
''' </summary>
Public Class UpdateAccountIncomeRecordAutoValueForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Public recordNumber As String 'STORES RECORDNUMBER FROM SEARCH (PREVIOUSFORM)
End Class
