' Holds private state for a tree form: SQL Server command, adapter, data set, table and view
' objects, plus two tree nodes and an update flag.
Imports System.Data.SqlClient

Public Class OptionAccountTreeFrom

    Private sql As String
    Private dataSet As DataSet
    Private dataTable As DataTable
    Private adapter As SqlDataAdapter
    Private adapterWeb As SqlDataAdapter
    Private dataView As DataView
    Private sqlCommand As SqlCommand
    Private sqlCommandWeb As SqlCommand

    Private nodeAuthor, nodeTitle As TreeNode

    ''' <summary>
    ''' Visual Basic starts this field as False until code sets it.
    ''' </summary>
    Private isupdate As Boolean

End Class
