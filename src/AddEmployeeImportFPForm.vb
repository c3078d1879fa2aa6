Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class AddEmployeeImportFPForm

    ''' <summary>
    ''' Objects for a data source reached through the OLE DB provider, held apart from the SQL
    ''' Server objects below.
    ''' </summary>
    Dim accessConnection As OleDbConnection
    Dim accessCommand As OleDbCommand
    Dim accessAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Two SqlConnection fields let the form hold two SQL Server connections at once.
    ''' </summary>
    Dim basmaConnection As SqlConnection
    Dim outConnection As SqlConnection
    Dim sqlCommand As SqlCommand
    Dim outSqlCommand As SqlCommand
    Dim importSqlCommand As SqlCommand
    Dim exportSqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim code, counterValue, daysValue, EmployeeBasmaRow As Integer
    ''' <summary>
    ''' These Integer fields start at 0, and the String fields below start as Nothing.
    ''' </summary>
    Dim sysPH, sysPM, sysDH, sysDM, curPH, curPM, curDH, curDM, lateValue, earlyValue As Integer
    Dim dayvalue, dateSortingString As String
    Dim pStatus, dStatus As String
    Dim pIn, dIn As Boolean
    Dim dataTabe As DataTable
    Dim systemType As Boolean
End Class
