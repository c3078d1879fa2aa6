' Holds two SQL Server commands, an adapter, a dataset and one public integer.
Imports System.Data.SqlClient

Public Class WebUpdateStudentMasterAccountForm
    Dim sqlCommand As SqlCommand
    Dim sqlCommandWeb As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Public RN As Integer

End Class
