' Gives this form SqlClient command, data adapter and dataset fields, declared without initial
' values, so each starts as Nothing.
Imports System.Data.SqlClient

Public Class AddAdderForm

    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
