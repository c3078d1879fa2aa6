' Holds one SQL command, adapter and DataSet, a teacher-found flag and password text.
Imports System.Data.SqlClient

Public Class WebTeachersClassesForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private findTeacher As Boolean
    Private passwordValue As String
End Class
