' Form class that keeps a SQL command, data adapter and dataset for each instance.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports QRCoder

Public Class OptionAccountStockForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
