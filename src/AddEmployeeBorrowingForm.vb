' Declares SQL Server data-access fields and two integer year fields for this form.
Imports System.Data.SqlClient

Public Class AddEmployeeBorrowingForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private firstYear As Integer
    Private secondYear As Integer
End Class
