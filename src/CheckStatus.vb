' Declares two SQL Server command and data adapter pairs, one dataset and a version string, all
' starting as Nothing or empty.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Security.Permissions
Public Class CheckStatus
    Dim sqlCommand As SqlCommand = Nothing
    Dim sqlCommandWeb As SqlCommand = Nothing
    Dim adapter As SqlDataAdapter = Nothing
    Dim adapterweb As SqlDataAdapter = Nothing
    Dim dataset As DataSet = Nothing
    Dim appVersionValue As String = ""


End Class
