' Declares form-level state: an OLE DB connection, command and adapter, plus two separate SQL
' Server connections, each paired with its own command.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class ImportFingerPrintAccessForm
    Dim accessConnection As OleDbConnection
    Dim accessCommand As OleDbCommand
    Dim accessAdapter As OleDbDataAdapter
    Dim basmaConnection As SqlConnection
    Dim outConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim outSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' Plain integer and string fields with no initial value.
    ''' </summary>
    Dim code As Integer
    Dim counterTimer1 As Integer
    Dim counterTimer2 As Integer
    Dim dayvalue As String
End Class
