' Declares the SQL command, adapter, dataset, query text and sorting fields shared across this
' form.
Partial Public Class WantJobReportForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Private quaryText As String
    Private sortingString As String
End Class
