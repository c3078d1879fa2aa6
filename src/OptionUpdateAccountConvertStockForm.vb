' Declares a form class's private SQL command, data adapter, dataset and sort string fields.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class OptionUpdateAccountConvertStockForm

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private sortValue As String


End Class
