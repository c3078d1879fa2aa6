' Holds report state as private instance fields: SqlClient objects for queries, strings for query
' parts, Integer totals, and Decimal amounts in four parallel groups with matching grand totals.
' Fields keep their values between calls on one form instance.
Imports System.Data.SqlClient

Public Class ReportStudentInTakeForm
    Dim sqlCommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet

    Dim orderValue As String
    Dim queryString As String
    Dim statValue As String
    Dim classValue As String
    Dim deptValue As String
    Dim userNameValue As String
    Dim kindValue As String
    Dim toAccountValue As String

    Dim totalNashat As Integer
    Dim totalBooks As Integer
    Dim totalFathers As Integer
    Dim totalTotalEducation As Integer
    Dim totalBusFreese As Integer
    Dim totalLastFeese As Integer
    Dim totalOther As Integer

    ''' <summary>
    ''' A second command and adapter, held apart from the first pair, so each can be reassigned
    ''' without replacing the other.
    ''' </summary>
    Dim statSqlCommand As SqlCommand
    Dim statAdapter As SqlDataAdapter
    Dim dateCondition As String

    ''' <summary>
    ''' The Wanted, Payed, Return and Still groups list the same seven categories, so one category
    ''' lines up across all four groups.
    ''' </summary>
    Dim nashatWanted As Decimal
    Dim booksWanted As Decimal
    Dim totalEducationWanted As Decimal
    Dim fathersWanted As Decimal
    Dim otherWanted As Decimal
    Dim lastFeeseWanted As Decimal
    Dim busWanted As Decimal

    Dim nashatPayed As Decimal
    Dim booksPayed As Decimal
    Dim totalEducationPayed As Decimal
    Dim busPayed As Decimal
    Dim fathersPayed As Decimal
    Dim otherPayed As Decimal
    Dim lastFeesePayed As Decimal

    Dim nashatReturn As Decimal
    Dim booksReturn As Decimal
    Dim totalEducationReturn As Decimal
    Dim busReturn As Decimal
    Dim fathersReturn As Decimal
    Dim otherReturn As Decimal
    Dim lastFeeseReturn As Decimal

    Dim nashatStill As Decimal
    Dim booksStill As Decimal
    Dim totalEducationStill As Decimal
    Dim busStill As Decimal
    Dim fathersStill As Decimal
    Dim otherStill As Decimal
    Dim lastFeeseStill As Decimal

    ''' <summary>
    ''' Each of these four fields pairs with one group above and starts at 0.
    ''' </summary>
    Dim wantedTotal As Decimal
    Dim payedTotal As Decimal
    Dim returnTotal As Decimal
    Dim stillTotal As Decimal

    Dim counter As Integer
End Class
