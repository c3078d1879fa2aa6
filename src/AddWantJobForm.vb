Imports System.Data.SqlClient
Public Class AddWantJobForm
    ''' <summary>
    ''' Class-level SQL Server command, adapter and DataSet fields; each starts as Nothing.
    ''' </summary>
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
