' Holds SQL Server command, adapter and dataset fields for this form.
Imports System.Data.SqlClient
Public Class UpdateNewVisitorsForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim record As Double

End Class
