' Declares a SqlCommand, SqlDataAdapter and DataSet as private fields that the form's members
' share.
Imports System.Data.SqlClient

Partial Class UpdateEmployeeCutForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

End Class
