' Declares a class that keeps a SQL command, a data adapter and a dataset as per-instance fields.
Imports System.Data
Imports System.Windows.Forms
Imports System.Management
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Public Class ReportStudentConversionForm

    ''' <summary>
    ''' All three fields start as Nothing until they are assigned.
    ''' </summary>
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
