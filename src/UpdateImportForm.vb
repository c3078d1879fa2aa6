' Extends a Windows form with fields for a SQL command, adapter, dataset and byte.
Partial Class UpdateImportForm
    Inherits System.Windows.Forms.Form

    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
    Private change As Byte
End Class
