' Declares form-level fields holding a SQL Server command, data adapter and dataset.
Imports System.Data.SqlClient

Public Class OptionStoreNameForm

    Dim sqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
