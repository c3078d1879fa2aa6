' Holds the form's state entirely as class-level fields: SQL Server connections, commands and data
' adapters for many separate tables, one DataSet, and counters and strings. No code in this class
' reads or assigns them, so each starts at its type's default, Nothing or zero. Option Explicit On
' requires every variable to be declared before use.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports cwrlib
Imports System.Management
Public Class OptionsStanderdFeesesForm

    ''' <summary>
    ''' Dim at class level makes each field Private, so only members of this class can reach it.
    ''' </summary>
    Dim OverConnection As SqlConnection
    Dim importConnection As SqlConnection
    ''' <summary>
    ''' Decimal keeps fractional values without binary floating-point rounding.
    ''' </summary>
    Dim counter As Decimal
    Dim fromConnectionString As String
    Dim toConnectionString As String

    Dim sqlCommand_Web As SqlCommand
    Dim sqlcommand As SqlCommand
    Dim housingSqlcommand As SqlCommand
    Dim busSqlcommand As SqlCommand
    Dim basicSqlcommand As SqlCommand
    Dim employeeMissedValueSqlCommand As SqlCommand
    Dim employeeMissedMinutesSqlCommand As SqlCommand
    Dim salaryDetailsSqlCommand As SqlCommand
    Dim toolsSqlCommand As SqlCommand
    Dim importSqlCommand As SqlCommand
    Dim transfeerBasmaSqlCommand As SqlCommand
    Dim EinvoiceSqlCommand As SqlCommand
    ''' <summary>
    ''' Each adapter matches a command above by name only; nothing here links them.
    ''' </summary>
    Dim adapter As SqlDataAdapter
    Dim housingAdapter As SqlDataAdapter
    Dim busAdapter As SqlDataAdapter
    Dim basicAdapter As SqlDataAdapter
    Dim EmployeeMissedValueAdapter As SqlDataAdapter
    Dim employeeMissedMinutesAdapter As SqlDataAdapter
    Dim salaryDetailsAdapter As SqlDataAdapter
    Dim toolsAdapter As SqlDataAdapter
    Dim importAdpater As SqlDataAdapter
    Dim transfeerBasmaAdapter As SqlDataAdapter
    Dim eInvoiceAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim change As Integer
    Dim AreaDef As String
    Dim busFreeseCounter As Integer
    Dim payedCommand As SqlCommand
    Dim payedAdapter As SqlDataAdapter
    Dim studentNumber As Integer

    ''' <summary>
    ''' The from and to groups each hold a connection, command and adapter.
    ''' </summary>
    Dim fromConnection As SqlConnection
    Dim fromSqlCommans As SqlCommand
    Dim fromAdapter As SqlDataAdapter

    Dim toConnection As SqlConnection
    Dim toSqlCommans As SqlCommand
    Dim toAdapter As SqlDataAdapter

    Dim installmentSqlCommand As SqlCommand
    Dim installmentAdapter As SqlDataAdapter

    Dim fromSqlCommand As SqlCommand
    Dim toSqlCommand As SqlCommand
    Dim fromDataBase As String
    Dim toDataBase As String
End Class
