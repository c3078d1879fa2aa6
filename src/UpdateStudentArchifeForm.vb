' Declares private SqlClient command, adapter and DataSet fields that every part of this partial
' class shares.
Imports System.Data.SqlClient
Partial Public Class UpdateStudentArchifeForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
