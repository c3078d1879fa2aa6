' Declares SQL Server command, adapter and dataset fields as form-level state.
Imports System.Data.SqlClient
Imports System.Management
Partial Public Class UpdateStudentSMSForm
    Private sqlcommand As SqlCommand
    Private adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
