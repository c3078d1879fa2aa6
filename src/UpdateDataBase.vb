' Declares private SqlClient command, adapter and DataSet fields, and a field of type Simple.
Imports System.Data.SqlClient
Public Class UpdateDataBase

	Private sqlCommand As SqlCommand
	Private adapter As SqlDataAdapter
	Private dataSet As DataSet
	Private simple As Simple

End Class
