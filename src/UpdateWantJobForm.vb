' Declares a class holding a private SqlClient command, data adapter and DataSet.
Imports System.Data.SqlClient
Public Class UpdateWantJobForm
    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
End Class
