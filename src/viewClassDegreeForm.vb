' Holds class-level state: one SqlCommand and SqlDataAdapter pair, a DataSet, a DataView, several
' strings and a Boolean.
Imports System.Data.SqlClient
Public Class viewClassDegreeForm
    Dim sqlCommand As SqlCommand
    Dim Adapter As SqlDataAdapter

    Dim dataSet As DataSet
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim classesValue As String
    Dim sqlText As String
    Dim filterText As String
    Dim dataView As DataView
    Dim choice As Boolean

    ''' <summary>
    ''' A second command and adapter pair, kept apart from the pair declared above.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
End Class
