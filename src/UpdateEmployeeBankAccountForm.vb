' Form class holding SQL Server command, adapter, dataset and a string field.
Imports System.Data.SqlClient
Public Class UpdateEmployeeBankAccountForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
