Imports System.Data.SqlClient
Public Class UpdateEmployeeFinanceForm
    ''' <summary>
    ''' Class-level Dim fields are private to this form instance and kept between calls to any of
    ''' its methods.
    ''' </summary>
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim orderText As String
    ''' <summary>
    ''' Each of these Double fields starts at zero until it is assigned.
    ''' </summary>
    Dim upValue, down1Value, down2Value, resultValue As Double
    Dim upColumns As String
    Dim down1Columns As String
    Dim down2Columns As String
    Dim counter As Integer
    Dim sResult As Boolean
End Class
