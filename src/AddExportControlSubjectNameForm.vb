' Holds class-scope SQL Server command, adapter and dataset fields, with a second command and
' adapter pair.
Imports System.Data.SqlClient

Partial Public Class AddExportControlSubjectNameForm
    'Class scope Variables
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter

End Class
