' Declares two SQL Server commands, an adapter and a dataset for this form.
Imports System.Data.SqlClient

Public Class AddSalingForm

    Dim sqlCommand As SqlCommand
    Dim sqlCommand2 As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    ''' <summary>
    ''' Byte fields hold only values from 0 to 255.
    ''' </summary>
    Dim columnValue As Byte
    Dim rowValue As Byte
End Class
