' Keeps a SQL Server command, adapter and data set as fields; class-level Dim makes each one
' private and it starts as Nothing.
Imports System.Data.SqlClient

Public Class OptionAccountTreeSetupForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
