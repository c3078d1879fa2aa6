' Declares class-level SQL command, adapter, dataset and ordering-string fields available to every
' member of the form.
Imports System.Data.SqlClient

Public Class ReportEmployeeJobDataForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
