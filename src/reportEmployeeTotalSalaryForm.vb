' Declares the SQL command, data adapter, DataSet and orderString fields for this form class.
Imports System.Data.SqlClient

Partial Public Class ReportEmployeeTotalSalaryForm

    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
