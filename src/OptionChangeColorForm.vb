''' <summary>
''' Holds SQL command, adapter and dataset fields plus three Byte fields.
''' </summary>
Public Class OptionChangeColorForm
    Dim sqlcommand As SqlClient.SqlCommand
    Dim adapter As SqlClient.SqlDataAdapter
    Dim dataSet As System.Data.DataSet

    ''' <summary>
    ''' Byte keeps each of these within 0 to 255.
    ''' </summary>
    Dim R As Byte
    Dim G As Byte
    Dim B As Byte

End Class
