' Keeps a SQL Server command, adapter and dataset as fields of the form.
Imports System.Data.SqlClient

Public Class AddStudentBooksForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' Both this and rowValue are Byte, so they hold only 0 to 255.
    ''' </summary>
    Dim columnValue As Byte
    Dim rowValue As Byte
End Class
