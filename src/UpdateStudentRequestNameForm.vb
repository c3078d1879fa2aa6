' Declares a class holding only SQL command, data adapter and dataset fields.
Imports System.Windows.Forms.Form
Imports System.Data.SqlClient

Public Class UpdateStudentRequestNameForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
End Class
