''' <summary>
''' Keeps form-level ADO.NET state: two SQL command and adapter pairs, one DataSet, three string
''' values and integer tallies.
''' </summary>
Public Class ReportStudentTotalForm

    Dim sqlcommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As DataSet

    Dim statSqlCommand As SqlClient.SqlCommand
    Dim statAdapter As SqlClient.SqlDataAdapter

    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String

    ''' <summary>
    ''' Byte holds 0 to 255; going past 255 raises OverflowException.
    ''' </summary>
    Dim counter As Byte
    ''' <summary>
    ''' These are Integer rather than Byte, so unlike counter they are not limited to 255.
    ''' </summary>
    Dim count, classTotal As Integer
    Dim lan1, lan2, lan3 As Integer

End Class
