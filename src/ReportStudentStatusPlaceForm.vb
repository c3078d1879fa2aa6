''' <summary>
''' Keeps two separate SQL command and adapter pairs, plus one DataSet, as class-level fields.
''' </summary>
Public Class ReportStudentStatusPlaceForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet

    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter

End Class
