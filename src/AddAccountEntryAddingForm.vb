' Declares a form class holding SQL Server command, adapter and dataset fields, plus three string
' fields.
Imports System.Data.SqlClient

Public Class AddAccountEntryAddingForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortValue As String
    Dim dateCondition As String
    Dim recordNumberString As String

End Class
