' Holds the SQL command, adapter, dataset and ordering string as form-level fields.
Imports System.Data.SqlClient

Public Class UpdateEmployeeIdNumberForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
