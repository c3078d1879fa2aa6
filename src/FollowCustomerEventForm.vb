' Holds SqlClient command, adapter and dataset fields, plus a public integer.
Imports System.Data.SqlClient


Public Class FollowCustomerEventForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Public value As Integer


End Class
