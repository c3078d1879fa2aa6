' Holds form-level SQL command, data adapter, dataset and Integer fields.
Imports System.Data.SqlClient

Public Class AddCustomerEventForm
    Dim sqlCommand    As SqlCommand
    Dim adapter       As SqlDataAdapter
    Dim dataSet       As DataSet
    Dim value         As Integer

End Class
