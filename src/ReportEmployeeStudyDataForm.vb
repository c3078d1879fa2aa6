' Declares form-level fields for an SQL command, data adapter, dataset and ordering string.
Imports System.Data.SqlClient
Public Class ReportEmployeeStudyDataForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
