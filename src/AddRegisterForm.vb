' Declares per-instance SQL Server command, data adapter and dataset fields for this form.
Imports System.Data.SqlClient
Imports cwrlib
Public Class AddRegisterForm

#Region "Fields"
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
#End Region
End Class
