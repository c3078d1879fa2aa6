Imports System.Data.SqlClient

Partial Class StudentPEForm

    ''' <summary>
    ''' Holds the form's database state: two SQL commands, a data adapter, a dataset and two
    ''' integers.
    ''' </summary>
    Private sqlCommand As SqlCommand
    Private webSqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private recordNumber As Integer
    Private rn As Integer

End Class
