' Holds form-level state shared by the partial class's other parts: two SQL command-and-adapter
' pairs, one DataSet and three Boolean flags.
Partial Public Class ReportStudentAccountForm
    Dim sqlcommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim IsOut As Boolean
    Dim updateValue As Boolean
    Dim checkHiddenValue As Boolean
    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter
End Class
