' Private fields for the form: a SQL command, data adapter, dataset and ordering text.
Partial Class reportEmployeePresenceSystemForm

    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As System.Data.DataSet
    Private orderString As String

End Class
