' Holds per-form SQL command, data adapter, dataset and sort-text state.
Public Partial Class ReportVisitorsForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText As String
End Class
