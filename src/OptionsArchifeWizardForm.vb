' Declares the form's fields: a SQL Server connection, commands, data adapters, a DataSet, string
' values, a Boolean flag and integer counters.
Imports System
Imports System.Data.SqlClient

Partial Public Class OptionsArchifeWizardForm
    ''' <summary>
    ''' Class-level Dim makes each field private to the form, and none is initialized here, so each
    ''' starts as Nothing, False or zero.
    ''' </summary>
    Dim loginConnection As SqlConnection

    Dim loginSqlCommand As SqlCommand

    Dim sqlCommand As SqlCommand

    Dim statSqlCommand As SqlCommand

    Dim adapter As SqlDataAdapter

    Dim statAdapter As SqlDataAdapter

    Dim dataSet As DataSet

    Dim statValue As String

    Dim classValue As String

    Dim deptValue As String

    Dim checkArchife As Boolean

    Dim counter As Int32

    Dim pageNumber As Int32

    Dim currentDataBaseName As String

    Dim newDataBaseName As String

    Dim change As Int32

    Dim studyYear As String
End Class
