' Holds the form's report state for SQL Server queries: an ADO.NET command, adapter and data set,
' plus filter values kept as text.
Imports System.Data.SqlClient
Public Class ReportEmployeeSalaryArchifeBasmaForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Private bankCheck As String
    Dim insuranceValue As String
    Dim levelValue As String
    Dim monthValue As String
    Dim queryString As String
    ''' <summary>
    ''' As an Integer field, this starts at zero for each new form instance.
    ''' </summary>
    Private counter As Integer
    Private sqlText As String
    Dim studyYear As String
End Class
