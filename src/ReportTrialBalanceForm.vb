''' <summary>
''' Declares private SQL Server connection, command, adapter, data set and integer counter fields,
''' and defines no methods.
''' </summary>
Public Class ReportTrialBalanceForm


    Private treeconnection As SqlClient.SqlConnection
    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
    Private counter As Integer

End Class
