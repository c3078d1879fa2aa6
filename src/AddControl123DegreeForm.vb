' Declares a form class whose private fields hold SQL Server access objects and string, byte and
' integer values, all starting at their defaults.
Imports System.Data.SqlClient
Public Class AddControl123DegreeForm
    ''' <summary>
    ''' Starts as Nothing, like the adapter and DataSet, until assigned.
    ''' </summary>
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim tableName As String
    Dim languageValue As String
    Dim sortValue As String
    Dim secValue As String
    Dim choise As Byte
    Dim scrollColumn As Byte
    Dim counter As Integer
    Dim columnValue As Integer
    Dim rowValue As Integer

End Class
