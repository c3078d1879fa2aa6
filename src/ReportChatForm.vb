Imports System.Data.SqlClient 'for global use of SQL To fetch data from database

''' <summary>
''' Partial class: its filter boxes, radio buttons and grid are declared in chatReport.designer.vb.
''' </summary>
Public Class ReportChatForm
    'Database Fields (which will manipulate the db to fetch info)
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    'To save sort text and column data
    Private sortText As String
    Private columnName As String
    Private sourceTarget As String
End Class
