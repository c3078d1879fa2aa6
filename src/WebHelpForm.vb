Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

''' <summary>
''' The filter controls live in the designer part. These fields stay Nothing until a method assigns
''' them.
''' </summary>
Public Class WebHelpForm


    ' The SqlCommand object is declared at the form level so that 
    ' the SqlDataAdapter can access it.
    Dim sqlCommand As SqlCommand

    ' The SqlDataAdapter is declared at the form level so that the various
    ' methods can access it.
    Private adapter As SqlDataAdapter

    ' The dataSet is declared at the form level so that the various methods
    ' can access it.
    Private dataSet As DataSet
End Class
