' Keeps SqlClient command, adapter and DataSet fields, private strings for building queries, and
' public string fields.
Imports System.Data.SqlClient
Public Class UpdateEmployeeDegreeForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Private dateCondition As String
    Private queryString As String
    Private OrderString As String
    ''' <summary>
    ''' These are plain public fields, so any code holding the form instance can assign them
    ''' directly.
    ''' </summary>
    Public code As String
    Public dateValue As String
    Public evaluator As String
    Public evaluation As String

End Class
