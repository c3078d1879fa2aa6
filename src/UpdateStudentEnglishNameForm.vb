Imports System.Data.SqlClient
Public Class UpdateStudentEnglishNameForm
    ''' <summary>
    ''' Declared with Dim at class level, these are private fields of each form instance, shared by
    ''' all its methods.
    ''' </summary>
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim QueryText, SortText, SqlText As String
    Dim timerValue As Integer
    Dim statValue, classValue, deptValue As String
    Dim x, Boys, Girls, Moslem, Other As Integer
    ''' <summary>
    ''' A second command and adapter pair, held apart from the pair declared above.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim currentCell As Integer

End Class
