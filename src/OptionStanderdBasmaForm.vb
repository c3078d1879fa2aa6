''' <summary>
''' Declares form-wide fields: a SqlClient command, adapter and dataset, a Byte counter limited to
''' 0–255, two strings and a public date.
''' </summary>
Public Class OptionStanderdBasmaForm

    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Byte
    Dim systemName As String
    Dim actionValue As String
    Public dateString As Date
End Class
