' Form class keeping its own private SQL Server command, adapter and dataset fields.
Imports System.Data.SqlClient

Public Class AddAccountBoxMoveForm


#Region "VARIABLES"

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

#End Region

End Class
