' Holds SQL Server connection, command, adapter and dataset fields, plus an integer row position.
Imports System.Data.SqlClient

Public Class UpdateStudentStudiesForm
    Dim sqlConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim sqlAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim startRow As Integer


End Class
