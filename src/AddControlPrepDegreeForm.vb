' Declares the SQL command, data adapter and data set, plus the string, byte and integer state
' fields shared by this partial form class.
Imports System.Data.SqlClient
Partial Public Class AddControlPrepDegreeForm
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private classesValue As String
    Private tableName As String
    Private languageValue As String
    Private sortValue As String
    Private secValue As String
    ''' <summary>
    ''' Byte fields hold only 0 through 255, so assigning a larger value raises an overflow error.
    ''' </summary>
    Private choise As Byte
    Private scrollColumn As Byte
    Private counter As Integer
    Private columnValue As Integer
    Private rowValue As Integer
    Private oldvalue As Integer
End Class
