' Class fields hold a SQL command, data adapter, data set and string, with SQL client and Crystal
' Reports namespaces imported.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class ReportEmployeeArchifeForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderString As String

End Class
