' Declares private SQL Server command, adapter and dataset fields, plus a byte-typed source field.
Imports System.Data.SqlClient

Public Class AddAccountAddingForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private source As Byte

End Class
