' Keeps form-level state for SQL Server access through ADO.NET, plus two tree nodes and a Boolean
' update flag.
Imports System.Data.SqlClient

Public Class OptionStoreTreeForm
    Private sql As String
    Private dataSet As DataSet
    Private dataTable As DataTable
    Private adapter As SqlDataAdapter
    Private dataView As DataView
    Private sqlCommand As SqlCommand
    Private nodeAuthor As TreeNode
    Private nodeTitle As TreeNode
    Private isupdate As Boolean

End Class
