' Holds SQL Server client objects, a DataSet, a DataView, and string and numeric state as private
' fields that the class's members share; the reference-type fields start as Nothing.
Imports System.Data.SqlClient

Public Class addClassDegreesForm

    Private outConnection As SqlConnection
    Private sqlCommand As SqlCommand
    Private sqlCommandWeb As SqlCommand
    Private adapter As SqlDataAdapter
    Private adapterWeb As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private classesValue As String
    Private sqlText As String
    Private filterText As String
    Private dataView As DataView
    ''' <summary>
    ''' Starts False until assigned, just as subjectRecordNumber and counter start at 0.
    ''' </summary>
    Private choice As Boolean
    Private subjectRecordNumber As Integer
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter
    Private counter As Integer

End Class
