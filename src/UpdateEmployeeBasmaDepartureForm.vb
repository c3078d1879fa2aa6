''' <summary>
''' Declares the form's SQL command, adapter, data set and sort string, plus a second command and
''' adapter pair.
''' </summary>
Public Class UpdateEmployeeBasmaDepartureForm

    'sql Command
    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
    Private sortString As String
    Private sqlCommand3 As SqlClient.SqlCommand
    Private adapter3 As SqlClient.SqlDataAdapter
End Class
