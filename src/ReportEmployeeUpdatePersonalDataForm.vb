' Holds a SQL command, data adapter, dataset and order string as form-level fields.
Imports System.Data.SqlClient
Public Class ReportEmployeeUpdatePersonalDataForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
