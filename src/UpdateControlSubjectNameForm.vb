' Declares private fields only: a SQL connection, three SQL commands, two data adapters, a
' dataset, two Boolean flags and an integer.
Imports System.Data.SqlClient

Public Class UpdateControlSubjectNameForm

  Private outConnection As SqlConnection
  Private sqlCommand As SqlCommand
  Private sqlCommandWeb As SqlCommand
  Private adapter As SqlDataAdapter
  Private dataSet As DataSet

  Private addNew As Boolean
  Private rowEdit As Boolean

#Region "Class-wide Variables"
  Private statSqlCommand As SqlCommand
  Private statAdapter As SqlDataAdapter
#End Region

  Private counter As Integer

End Class
