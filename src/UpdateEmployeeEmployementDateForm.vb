' Declares private form-level SQL command, adapter, dataset and orderString fields, each starting
' as Nothing.
Imports System.Data.SqlClient
Public Class UpdateEmployeeEmployementDateForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String


End Class
