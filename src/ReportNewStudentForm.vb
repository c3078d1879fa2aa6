' Holds the state of a new-student report form: a main SqlCommand, adapter and DataSet, separate
' command/adapter pairs for stat and city, and string fields for selected values.
Imports System.Data
Imports System.Data.SqlClient
Public Class ReportNewStudentForm

#Region "Data members"

    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private statusValue As String

    ''' <summary>
    ''' Separate pairs keep these queries from overwriting the main sqlCommand and adapter.
    ''' </summary>
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter

    Private citySqlCommand As SqlCommand
    Private cityAdapter As SqlDataAdapter

    Private choise As String


#End Region

#Region "Function"

#End Region

End Class
