' Declares ADO.NET command, adapter and DataSet fields plus string fields at class scope, so each
' lives as long as the form.
Imports System.Data.SqlClient

Public Class UpdateStudentBlockForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim sqlText As String
    Dim filterText As String
    ''' <summary>
    ''' A second command and adapter pair, separate from sqlCommand and adapter.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
