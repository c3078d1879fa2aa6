' Declares private form-level SQL command, adapter and dataset fields, an integer counter and two
' DateTime fields, which start as Nothing, zero or DateTime's default.
Imports System.Data.SqlClient
Public Class UpdateEmployeeDeparturePermissionForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer
    Dim firstDate As DateTime
    Dim secondDate As DateTime


End Class
