' Declares private SqlClient command, adapter and DataSet fields, plus a public KindValue string.
Imports System.Data.SqlClient
Public Class UpdateCustomerEventForm
	Private sqlCommand As SqlCommand
	Private adapter As SqlDataAdapter
	Private dataSet As DataSet
	Public KindValue As String
End Class
