' Declares form-level SQL Server command, adapter and dataset fields, two Boolean flags, and a
' second command and adapter pair.
Imports System.Data.SqlClient

Public Class AddControlSubjectNameForm
    Dim sqlCommand    As SqlCommand
    Dim adapter       As SqlDataAdapter
    Dim dataSet       As DataSet
    Dim addNew        As Boolean
    Dim rowEdit       As Boolean
    Dim statSqlCommand As SqlCommand
    Dim statAdapter  As SqlDataAdapter
End Class
