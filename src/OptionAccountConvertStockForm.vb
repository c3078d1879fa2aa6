' Holds a SQL Server command, data adapter and dataset as form-level fields.
Imports System.Data.SqlClient
Partial Public Class OptionAccountConvertStockForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
