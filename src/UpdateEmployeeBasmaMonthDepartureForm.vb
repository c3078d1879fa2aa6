''' <summary>
''' Declares the form's SQL command, adapter and data set, along with month, counter, data table and
''' record-number fields.
''' </summary>
Public Class UpdateEmployeeBasmaMonthDepartureForm

    'sql Command
    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
    'date
    Private dateCondition As String
    ''' <summary>
    ''' Because this is a Byte, it can only hold values 0 through 255.
    ''' </summary>
    Private monthValue As Byte
    Private counter As Integer
    Private employeeBasma As DataTable
    Private recordNumber As Decimal
End Class
