' Declares SQL Server command, adapter and dataset fields, plus three integer fields, for a form
' class.
Imports System.Data.SqlClient

Public Class UpdateStudentBusSetDetailsForm


    ''' <summary>
    ''' Class-level Dim makes these fields private; the objects start as Nothing and the integers
    ''' start at zero.
    ''' </summary>
    Dim sqlCommand As SqlCommand
    Dim citySqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter

    Dim cityAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer
    Dim masterNumber As Integer
    Dim motherNumber As Integer

End Class
