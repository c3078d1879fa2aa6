' Declares SQL command, data adapter and dataset fields, which every part of this partial form
' class can use.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports QRCoder
Imports CrystalDecisions.Shared
Partial Public Class AddStudentBusSetForm

    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

End Class
