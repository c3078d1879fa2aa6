' Declares private SqlClient command, adapter and dataset fields for the form.
Imports System.Data.SqlClient
Public Class UpdateEmployeeFinanceDetailsForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    ''' <summary>
    ''' Public, so code outside the class can read or set it.
    ''' </summary>
    Public sqlString As String
End Class
