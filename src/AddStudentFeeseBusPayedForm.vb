' Declares class-level SQL Server command, adapter and dataset fields, each starting as Nothing.
Imports System.Data.SqlClient

Public Class AddStudentFeeseBusPayedForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
