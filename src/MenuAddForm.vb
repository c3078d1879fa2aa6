Public Class MenuAddForm

    ' PRIVATE HELPER VARIABLES

    Private labelHeight As Byte
    ''' <summary>
    ''' Byte limits these heights to values from 0 to 255.
    ''' </summary>
    Private rowHeight As Byte

    ' STORED DATABASE VARIABLES

    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private menuDataSet As DataSet

    ' OTHER VARIABLES USED TO TRACK PROCEDURES

    Private menuName As String
    ''' <summary>
    ''' Incrementing past 255 throws OverflowException.
    ''' </summary>
    Private count As Byte
End Class
