Imports System.Data.SqlClient
''' <summary>
''' Partial class: the controls this form works with are declared in reportBayan.Designer.vb under
''' the same class name.
''' </summary>
Public Class ReportBayanForm
    'Database Fields (which will manipulate the db to fetch info)
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private queryString As String
    Private orderString As String

    'database Field to fetch the stat Column values
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter

    Dim counter As Integer
    Dim TimeValue As String
    Dim print As Boolean
End Class
