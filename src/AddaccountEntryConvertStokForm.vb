' Declares a class holding SQL Server command, adapter and dataset fields, plus two strings.
Imports System.Data.SqlClient
Public Class AddAccountEntryConvertStokForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortValue, datecondition As String

End Class
