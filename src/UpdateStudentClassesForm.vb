' Declares form-level SQL Server command, adapter and DataSet fields, plus string fields such as
' queryText and sortText.
Imports System.Data.SqlClient

Partial Class UpdateStudentClassesForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private queryText As String
    Private sortText As String
    Private languageValue As String
    ''' <summary>
    ''' A second command and adapter pair, kept separate from sqlCommand and adapter.
    ''' </summary>
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter

End Class
