' Declares per-form SQL Server command, adapter, dataset and table-name fields, plus a record
' number that outside code can set.
Imports System.Data.SqlClient
Imports cwrlib
Imports cwrlib.CWRClass
Public Class AddNewVisitorForm
#Region " Fields"
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim table As String
    Public recordNumber As Decimal
#End Region
End Class
