Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

''' <summary>
''' The designer part holds the grid, timers and buttons. These fields belong to this form only, are
''' not shared with the other web forms, and start as Nothing.
''' </summary>
Public Class WebEmployeeAccountForm

    ' The SqlCommand object is declared at the form level so that 
    ' the SqlDataAdapter can access it.
    Dim sqlCommand As SqlCommand

    ' The SqlDataAdapter is declared at the form level so that the various
    ' methods can access it.
    Private adapter As SqlDataAdapter

    ' The dataSet is declared at the form level so that the various methods
    ' can access it.
    Private dataSet As DataSet

    Private counter As Integer

    ' The count variable specifies the row
    Private count As Integer

    ' The RN variable is equal to Row number !
    Private RN As Integer


    Private codeValue As String

    Private englishNameValue As String
    Private nameValue As String
    Private schoolShortCut As String
End Class
