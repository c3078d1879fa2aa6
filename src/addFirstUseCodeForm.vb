' Keeps a counter beside SQL Server command, adapter and dataset fields.
Imports System.Data.SqlClient

Partial Public Class addFirstUseCodeForm
    ''Class Scope Variables
    Dim counter As Integer
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataset As DataSet

End Class
