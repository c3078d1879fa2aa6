' Declares a form class with SQL connection, command, adapter, dataset and counter fields, plus a
' message-box helper.
Imports System.Data.SqlClient

Public Class WebHomeWrokForm

    Dim outConnection As SqlConnection
    Dim outSqlCommand, inSqlCommand, sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer

    Private Sub showmessage(ByVal msg As String)

        MessageBox.Show(msg)

    End Sub

End Class
