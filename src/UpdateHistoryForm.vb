' Declares private form-level fields holding a SQL command, data adapter and dataset.
Imports System.Data.SqlClient

Partial Public Class UpdateHistoryForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
