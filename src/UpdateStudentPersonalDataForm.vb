' Declares the form's state: SQL Server command, adapter and DataSet fields, plus integer, string
' and Boolean fields.
Imports System.Data.SqlClient


Public Class UpdateStudentPersonalDataForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim change As Integer
    Dim Wrong As String
    Dim cityValue As String
    Dim counter As Integer
    ''' <summary>
    ''' A second command and adapter pair, separate from sqlcommand and adapter.
    ''' </summary>
    Dim citySqlCommand As SqlCommand
    Dim cityAdapter As SqlDataAdapter
    Dim pictureSender As Boolean

End Class
