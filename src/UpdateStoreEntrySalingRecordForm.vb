' Form state held as fields: two SQL Server commands, a data adapter, a data set, and byte-sized
' column and row values.
Imports System.Data.SqlClient

Public Class UpdateStoreEntrySalingRecordForm
    Private sqlCommand As SqlCommand
    Private sqlCommand2 As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private columnValue As Byte
    Private rowValue As Byte

End Class
