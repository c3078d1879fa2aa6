' Declares private form-level fields for SqlClient command, adapter and DataSet objects, plus
' strings starting as Nothing and a zero counter.
Imports System.Data.SqlClient
Public Class ReportStudentItemTotalForm
  Dim sqlCommand As SqlCommand
  Dim adapter As SqlDataAdapter
  Dim dataSet As DataSet
  Dim statValue, classValue, deptValue As String
  Dim queryString As String
  Dim itemValue As String
  Dim sortString As String
  Dim selectedColumn As String
  Dim QueryText As String
  Dim counter As Integer
End Class
