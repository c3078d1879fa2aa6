' Declares form state: two SQL commands sharing one adapter and data set, integer counters, string
' values and a flag.
Imports System.Data.SqlClient

Imports StudentManagement.Tools

Public Class WebStudentAccountForm

    Dim sqlCommand As SqlCommand
    Dim webSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim counter, count As Integer
    Dim stateValue, ClassValue, DeptValue, ClassesValue, NumberValue, englishNameValue, nameValue As String

    Dim schoolShortCut As String

    ''' <summary>
    ''' Being a Boolean field, it starts as False until some code sets it.
    ''' </summary>
    Dim webCheck As Boolean

End Class
