' Declares a class holding SqlClient adapter, command and DataSet fields.
Imports System.Data.SqlClient

Public Class AddNewContactForm
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim sqlCommand As SqlCommand


End Class
