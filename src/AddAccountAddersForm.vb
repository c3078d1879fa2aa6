''' <summary>
''' Declares private SQL command, data adapter and dataset fields for this form's members.
''' </summary>
Public Class AddAccountAddersForm

    Dim sqlCommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet

End Class
