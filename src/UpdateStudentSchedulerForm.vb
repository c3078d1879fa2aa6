' Declares a class with SQL command, data adapter and dataset fields, plus a string and an integer
' field; it defines no methods.
Imports System.Net.Mail
Imports System.Data
Imports System.Data.SqlClient
Imports System.Management
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports QRCoder
Imports System.Drawing.Imaging

Public Class UpdateStudentSchedulerForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Dim sqlString As String
    Dim counter As Integer


End Class
