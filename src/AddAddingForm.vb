' Declares fields for SQL Server commands, a data adapter, a dataset and two byte values.
Imports System.Data.SqlClient
Partial Public Class AddAddingForm

    Private sqlCommand As SqlCommand
    Private sqlCommand2 As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    ''' <summary>
    ''' Being Byte, this and rowValue hold only 0 through 255.
    ''' </summary>
    Private columnValue As Byte
    Private rowValue As Byte

End Class
