' Declares form-level SQL Server command, adapter and dataset fields, each Nothing until assigned.
Imports System.Data.SqlClient
Partial Public Class AddNewEmployeeForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim change As Byte
End Class
