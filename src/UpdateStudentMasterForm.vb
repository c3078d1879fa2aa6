' Declares class-level ADO.NET fields for the form: adapter, command, command builder, dataset,
' and integer x.
Imports System.Data.SqlClient
Public Class UpdateStudentMasterForm
    Dim adapter As SqlDataAdapter
    Dim sqlcommand As SqlCommand
    Dim Builder As SqlCommandBuilder
    Dim dataSet As DataSet
    Dim x As Integer
End Class
