' Holds form-level SqlClient command, adapter and dataset fields plus string values, all private
' and kept for the form's lifetime.
Imports System.Data.SqlClient

Public Class OptionControlStanderdForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String

    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

    ''' <summary>
    ''' A Byte, so only values from 0 to 255 fit.
    ''' </summary>
    Dim choise As Byte

End Class
