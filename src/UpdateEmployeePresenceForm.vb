' Form class holding fields for SQL commands, data adapters, a data set and a sort string.
Imports System.Data.SqlClient
Public Class UpdateEmployeePresenceForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private sortString As String
    Private sqlCommand3 As SqlCommand
    Private adapter3 As SqlDataAdapter

End Class
