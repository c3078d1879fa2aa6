' Declares SQL Server command, adapter and dataset fields for this form.
Imports System.Data.SqlClient

Public Class AddEmployeeDegreeApplicationForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
End Class
