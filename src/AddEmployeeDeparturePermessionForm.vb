' Holds SQL Server command, adapter and dataset objects as private fields.
Imports System.Data.SqlClient
Public Class AddEmployeeDeparturePermessionForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet


End Class
