' Form class holding fields for a SqlClient command, data adapter and dataset.
Imports System.Data.SqlClient
Public Class OptionEsalConfigrationForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
