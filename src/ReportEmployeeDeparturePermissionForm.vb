' Private fields shared across this partial form: an SQL command, a data adapter, a dataset, a
' counter and two dates.
Imports System.Data.SqlClient
Partial Public Class ReportEmployeeDeparturePermissionForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim counter As Integer
    Dim firstDate As Date
    Dim secondDate As Date
End Class
