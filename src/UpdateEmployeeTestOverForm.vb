' Declares private form-level fields holding a SQL command, data adapter, dataset and an ordering
' string.
Imports System.Data.SqlClient

Partial Public Class UpdateEmployeeTestOverForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
End Class
