' Private SQL command, data adapter and dataset fields shared across this partial form.
Imports System.Data.SqlClient
Partial Public Class ReportEmployeeDescriptionForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
End Class
