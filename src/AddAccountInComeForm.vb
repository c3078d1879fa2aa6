' Declares form-level SqlClient fields for a command, a data adapter and a dataset, each starting
' as Nothing.
Imports System.Data.SqlClient

Public Class AddAccountInComeForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
