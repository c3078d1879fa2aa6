' Declares private form-level SqlClient command, adapter and dataset fields, plus a string and an
' integer.
Imports System.Data.SqlClient

Public Class UpdateEmployeeEnglishNameForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String
    Dim currentCell As Integer
End Class
