' Declares form-level fields holding a SQL Server command, data adapter and data set.
Imports System.Data.SqlClient
Partial Public Class AddCommentForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
