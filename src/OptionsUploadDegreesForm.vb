' Keeps form-level state for ADO.NET access: one SqlConnection, three commands, two adapters, a
' dataset, query text, an integer counter, three FTP-named strings and a Boolean flag.
Imports System.Data.SqlClient

Public Class OptionsUploadDegreesForm
    Private webConnectionDegrees As SqlConnection
    Private sqlCommand As SqlCommand
    Private webSqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private queryText As String
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
    Private counter As Integer
    Private ftplink As String
    Private ftpUserName As String
    Private ftpPassword As String

    Private webCheck As Boolean

End Class
