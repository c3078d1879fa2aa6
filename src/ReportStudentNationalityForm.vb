' Holds two separate SQL command and adapter pairs and one DataSet as form fields.
Imports System.Data.SqlClient
Public Class ReportStudentNationalityForm
    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
