' Declares per-instance SqlClient command, adapter and DataSet fields for this form's data access.
Imports System.Data.SqlClient
Public Class UpdateEmployeeDegreeApplicationForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
