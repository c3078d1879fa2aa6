' Declares private, form-level SQL Server command, adapter and dataset fields.
Imports System.Data.SqlClient

Public Class UpdateEmployeeBasmaVacationForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
