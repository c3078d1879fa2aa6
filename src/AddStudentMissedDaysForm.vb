' Form-level ADO.NET fields (commands, adapters, a data set and strings), all Nothing until
' assigned.
Imports System.Data.SqlClient

Public Class AddStudentMissedDaysForm
    Dim sqlCommand As SqlCommand
    Dim adapter, smsAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue, classValue, deptValue, classesValue As String
    Dim sqlText, filterText As String
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
