' Holds a SqlClient command, data adapter and DataSet as private fields, which no method here
' assigns or reads.
Imports System.Data.SqlClient


Public Class PasswordChangeForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
End Class
