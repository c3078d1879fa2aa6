' Declares SqlClient command, adapter and DataSet fields plus string and integer fields, whose
' values last for each form instance.
Imports System.Data.SqlClient

Public Class UpdateStudentWorkerSonForm
    Dim sqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim queryText As String
    Dim sortText As String
    Dim workerQueryText As String
    ''' <summary>
    ''' A second command and adapter pair, separate from sqlCommand and adapter.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim counter As Integer
End Class
