' Declares the form's private SQL Server connection, command, adapter and dataset fields plus
' several string fields, with no code that assigns or uses them.
Imports System.Data.SqlClient
Imports QRCoder


Public Class ReportStudentCardForm
    ''' <summary>
    ''' Every field here starts as Nothing, since no constructor or method in this class sets it.
    ''' </summary>
    Private outConnection As SqlConnection
    Private webSqlCommand As SqlCommand
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private ClassValue As String
    Private deptValue As String
    Private ClassesValue As String
    Private statusValue As String
    Private statusPlaceValue As String
    Private cityValue As String
    Private sortValue As String
    Private QueryValue As String
    Private pictureValue As String
    Private RecieverValue As String
    ''' <summary>
    ''' The stat and city queries each get their own command and adapter pair.
    ''' </summary>
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
    Private citySqlCommand As SqlCommand
    Private cityAdapter As SqlDataAdapter
End Class
