' Keeps one SQL command, data adapter, dataset, and query and sort strings per form instance, all
' private.
Imports System.Data.SqlClient

Public Class ReportEmployeeMissedDaysThisDayForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortText As String
    Dim queryText As String

End Class
