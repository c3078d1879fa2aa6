' Fields declared with Dim at class level are Private to this form and start at their defaults:
' zero for numbers, False for Booleans, Nothing for strings and objects.
Partial Public Class UpdateStudentFeesesDataForm
    Dim recordNumber As Integer
    Dim waslNumber As Integer
    Dim change As Boolean
    Dim sqlcommand As SqlClient.SqlCommand
    ''' <summary>
    ''' adapter and adapter2 share one declaration, so both are SqlDataAdapter fields and hold
    ''' Nothing until assigned.
    ''' </summary>
    Dim adapter, adapter2 As SqlClient.SqlDataAdapter
    Dim studentDataSet As DataSet
    Dim esalObject As EsalClass
    Dim StudentStanderdFeeseRecord As Boolean
    Dim payedNotification As Integer
    Dim Education As Double
    Dim Discount As Double
    Dim TotalEducation As Double
    Dim Nashat As Double
    Dim Books As Double
    Dim Fathers As Double
    Dim Other As Double
    Dim Bus As Double
    Dim LastFeese As Double
    Dim LastPayed As Double
    Dim TotalStill As Double
    Dim TotalFeese As Double
    Dim TotalBayan As Double
    Dim BayanValue As Double
    Dim payedValue As Double
    Dim Wrong As String
    Dim searchResult As Boolean
    ''' <summary>
    ''' These three are Decimal while the fee fields above are Double, so assigning a Double result
    ''' to them narrows and needs CDec under Option Strict On.
    ''' </summary>
    Dim value As Decimal
    Dim esalNumber As Decimal
    Dim returnValue As Decimal
    Dim discountKindValue As String
    Dim brotherDiscount As Boolean
    Dim newPay As Boolean
    Dim discountRecordNumber As Integer
    Dim discountValue As String
    Dim schoolshortcut As String
End Class
