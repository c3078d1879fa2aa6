' Holds form state for two SQL Server connections, each with its own command and data adapter,
' plus a third command and adapter, one DataSet and three integer fields.
Imports System.Data.SqlClient

Public Class UpdateProgressForm

    ''' <summary>
    ''' Public, so other code can set these names directly.
    ''' </summary>
    Public fromDataBase As String
    Public toDataBase As String

    Private fromConnection As SqlConnection
    Private toConnection As SqlConnection

    Private fromSqlCommand As SqlCommand
    Private toSqlCommand As SqlCommand
    Private importSqlCommand As SqlCommand

    Private fromAdapter As SqlDataAdapter
    Private toAdapter As SqlDataAdapter
    Private importAdpater As SqlDataAdapter

    Private dataSet As DataSet

    Private counter As Int32

    Private studentNumber As Int32
    Private employeeNumber As Int32

End Class
