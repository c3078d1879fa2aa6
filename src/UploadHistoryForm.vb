' Declares private form-level SQL Server objects and three string fields for a URL and an FTP user
' name and password.
Imports System.Data.SqlClient
Partial Public Class UploadHistoryForm
    Dim inSqlCommand As SqlCommand
    Dim outSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim outConnection As SqlConnection
    Dim urlValue As String
    Dim ftpUserName As String
    Dim ftpPassword As String
End Class
