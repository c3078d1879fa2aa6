' Declares SqlClient command, adapter, dataset, connection, string and flag fields for a form;
' each starts as Nothing or False.
Imports System.Data.SqlClient

Public Class OptionsPassWordForm

    Dim sqlcommand, sqlCommand_Web, statSqlCommand As SqlCommand
    Dim adapter, statAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue, classValue, deptValue As String

    Dim checkArchife As Boolean
    Dim connection_Web As SqlConnection

End Class
