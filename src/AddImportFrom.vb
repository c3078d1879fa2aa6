' Declares a class holding SqlClient command, adapter and DataSet fields, plus a Byte field.
Imports System.Data.SqlClient


Public Class AddImportFrom
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim change As Byte


End Class
