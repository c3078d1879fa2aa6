' Holds form-wide ADO.NET objects and working values for SQL Server queries.
Imports System.Data.SqlClient

Public Class UpdateAccountDirectingForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sortValue As String
    Dim sqlText As String
    Dim counter As Integer
    ''' <summary>
    ''' Decimal keeps these amounts exact in base ten, unlike Double.
    ''' </summary>
    Dim inCome As Decimal
    Dim boxMove As Decimal
    Dim total As Decimal
    Dim dateCondition As String


End Class
