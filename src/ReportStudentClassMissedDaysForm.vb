' Declares form-level ADO.NET commands, adapters, a DataSet, strings and a counter, visible to
' every declaration of this partial class.
Partial Public Class ReportStudentClassMissedDaysForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim filterText As String
    Dim sqlText As String
    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter
    Dim counter As Integer
End Class
