' Declares form state: two parallel sets of SQL command, adapter and data set, plus a public
' record number.
Imports System.Data.SqlClient

Imports StudentManagement.Tools

Public Class WebStoreForm

    Dim sqlCommand As SqlCommand
    Dim sqlCommandWeb As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim adapterWeb As SqlDataAdapter
    Dim dataSet As DataSet
    Dim dataSetWeb As DataSet

    Public RecordNumber As Integer

End Class
