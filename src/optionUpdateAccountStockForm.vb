' Declares private form-level SQL command, adapter, dataset and sort-string fields shared by this
' form's code.
Imports System.Drawing.Printing
Imports System.Management
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class OptionUpdateAccountStockForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortValue As String

End Class
