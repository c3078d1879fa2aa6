' Holds the form's state: a SQL command, a data adapter and a dataset, plus string, counter and
' decimal working fields.
Imports System.Data.SqlClient
Partial Public Class UpdateStudentRequestForm

    Private sqlCommand As System.Data.SqlClient.SqlCommand
    Private adapter As System.Data.SqlClient.SqlDataAdapter
    Private dataSet As System.Data.DataSet
    Private statValue, classValue, deptValue, queryString, _
            itemValue, sortString, selectedColumn, QueryText As String
    Private moneyQuery As String
    Private counter As Int32
    Private totalValue As Decimal

End Class
