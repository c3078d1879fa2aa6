' Declares a form's SQL command, adapter and data set, plus one public integer other classes can
' reach.
Imports System.Data.SqlClient
Public Class UpdateEmployeeMissedLateForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Public code As Integer
End Class
