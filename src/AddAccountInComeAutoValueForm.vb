' Holds a SqlCommand, SqlDataAdapter and DataSet per form instance, all initially Nothing.
Imports System.Data.SqlClient

Public Class AddAccountInComeAutoValueForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
