' Declares SqlClient command, data adapter and DataSet fields that every part of this partial form
' class can use.
Partial Public Class UpdateStudentPayedOrderForm

    Dim sqlcommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet
End Class
