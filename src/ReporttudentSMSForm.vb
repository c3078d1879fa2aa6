''' <summary>
''' Declares two SQL Server command-and-adapter pairs, one prefixed stat, plus a data set and string
''' fields holding stat, class, department, status, place, city, sort and query values.
''' </summary>
Public Class ReporttudentSMSForm
    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue As String
    Dim ClassValue As String
    Dim deptValue As String
    Dim ClassesValue As String
    Dim statusValue As String
    Dim statusPlaceValue As String
    Dim cityValue As String
    Dim sortValue As String
    Dim QueryValue As String
    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter
End Class
