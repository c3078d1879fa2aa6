Imports System.Data.SqlClient
Public Class AddControl456DegreeForm
    ''' <summary>
    ''' Database objects are held as fields, so a command, its adapter and the filled DataSet
    ''' persist between calls.
    ''' </summary>
    Private sqlCommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    ''' <summary>
    ''' Class-level Dim fields are private and start as Nothing; Byte fields only hold 0 to 255.
    ''' </summary>
    Dim statValue, classValue, deptValue, classesValue As String
    Dim tableName, languageValue, sortValue, secValue As String
    Dim choise, scrollColumn As Byte
    Dim counter, columnValue, rowValue, oldvalue As Integer

End Class
