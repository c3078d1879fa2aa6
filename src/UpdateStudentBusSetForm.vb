' Holds form-level SQL Server command, adapter and DataSet references for this partial form.
Imports System.Data.SqlClient

Partial Class UpdateStudentBusSetForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

End Class
