' Holds SqlClient data fields and four public strings that code holding an instance can set
' directly.
Imports System.Data
Imports System.Data.SqlClient
Public Class updateEmployeeDegreeSubForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Public code As String
    Public DateValue As String
    Public Evaluator As String
    Public Evaluation As String


End Class
