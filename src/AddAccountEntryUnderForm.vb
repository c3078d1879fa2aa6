' Declares per-instance SqlClient command, adapter and DataSet fields, each Nothing until
' assigned.
Imports System.Data.SqlClient

Public Class AddAccountEntryUnderForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
