''' <summary>
''' Holds per-form state only, with no methods: two SQL command and adapter pairs, a DataSet, eight
''' string values, and fifteen integer counters split into total and payed groups.
''' </summary>
Public Class AddAccountEntryStudentPayedForm

    Private sqlCommand As SqlClient.SqlCommand
    Private adapter As SqlClient.SqlDataAdapter
    Private dataSet As DataSet
    ''' <summary>
    ''' String fields start as Nothing until something assigns them.
    ''' </summary>
    Private orderValue As String
    Private queryString As String
    Private dateCondition As String
    Private statValue As String
    Private classValue As String
    Private deptValue As String
    Private toAccountValue As String
    Private kindValue As String
    ''' <summary>
    ''' Integer fields start at zero, so every total and payed counter begins at 0 for each new form
    ''' instance.
    ''' </summary>
    Private totalNashat As Integer
    Private totalBooks As Integer
    Private totalFathers As Integer
    Private totalTotalEducation As Integer
    Private totalBusFreese As Integer
    Private totalLastFeese As Integer
    Private totalOther As Integer
    Private payedNashat As Integer
    Private payedBooks As Integer
    Private payedTotalEducation As Integer
    Private payedFathers As Integer
    Private payedBusFreese As Integer
    Private payedLastFeese As Integer
    Private payedOther As Integer
    Private totalPayed As Integer
    ''' <summary>
    ''' A second command and adapter pair, kept apart from the first so both can be held at once.
    ''' </summary>
    Private statSqlCommand As SqlClient.SqlCommand
    Private statAdapter As SqlClient.SqlDataAdapter

End Class
