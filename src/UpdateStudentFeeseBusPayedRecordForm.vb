' Public fields let other code hand this class a record's number, amounts, name and date, while
' the SQL command stays private.
Imports System.Data.SqlClient

Public Class UpdateStudentFeeseBusPayedRecordForm
    Public recordNumber As Decimal
    Public payedValue As Decimal
    Public esal As Decimal
    Public busFeese As Decimal
    Public name As String
    Public DateValue As Date
    Private sqlCommand As SqlCommand
End Class
