' Holds ADO.NET objects for SQL Server queries.
Imports System.Data.SqlClient

Public Class UpdateAccountDirectingRecordForm

    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    ''' <summary>
    ''' These are public, so code outside this form can set them directly.
    ''' </summary>
    Public master, slave, branch As String

End Class
