' Form class that keeps a SQL command, adapter, dataset and a byte field for each instance.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports QRCoder

Public Class OptionAccountTreeConvertForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim source As Byte
End Class
