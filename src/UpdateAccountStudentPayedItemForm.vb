' Holds the state that the rest of this partial form class shares: SQL Server command, adapter and
' dataset objects, sort and query strings, and several filter values.
Imports System.Data.SqlClient

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class UpdateAccountStudentPayedItemForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Private sortString As String
    Private queryString As String


    Private StatValue As String
    Private ClassValue As String
    Private DeptValue As String
    Private itemValue As String
    Private studentNameValue As String
    Private EnchoValue As String

    ''' <summary>
    ''' Decimal keeps base-ten arithmetic exact, unlike Double.
    ''' </summary>
    Private totalIn As Decimal
    Private esalString As String

End Class
