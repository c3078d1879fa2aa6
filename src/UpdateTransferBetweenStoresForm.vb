' Declares SQL Server command, data adapter and dataset fields for this partial class.
Imports System.Data.SqlClient
Partial Public Class UpdateTransferBetweenStoresForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

End Class
