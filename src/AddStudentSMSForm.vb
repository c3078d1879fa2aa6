' Declares a class whose only members are a SQL command, data adapter and dataset.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Math
Imports System.Data.SqlClient


Public Class AddStudentSMSForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
