' Declares SQL Server command, adapter and dataset fields shared across this form.
Imports System.Data.SqlClient

Public Class AddSalerForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
