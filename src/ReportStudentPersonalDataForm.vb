' Declares form-level fields: SQL Server command and adapter objects, a DataSet, and string
' fields. The class body holds only these declarations.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportStudentPersonalDataForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    ''' <summary>
    ''' These String fields start as Nothing until assigned, because Dim without an initializer
    ''' gives no value.
    ''' </summary>
    Dim statValue As String
    Dim classValue As String
    Dim classesValue As String
    Dim deptValue As String
    Dim kindValue As String
    Dim nationalityValue As String
    Dim religionValue As String
    Dim masterNameValue As String
    Dim masterJobValue As String
    Dim masterJobPlaceValue As String
    Dim addressValue As String
    Dim orderValue As String
    Dim queryText As String
    ''' <summary>
    ''' A second command and adapter pair, separate from sqlCommand and adapter, so assigning these
    ''' leaves the first pair in place.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
