Imports System.Data.SqlClient

Partial Public Class UpdateEmployeeFinancialForm
    'sql command between the pc and database.
    Dim sqlCommand As SqlCommand
    'sql command between the pc and database.
    Dim otherSqlCommand As SqlCommand
    'sql adapter between the pc and database.
    Dim adapter As SqlDataAdapter
    'sql adapter between the pc and database.
    Dim otherAdapter As SqlDataAdapter
    'sql data set to store the record in it and show it to the user.
    Dim dataSet As DataSet
    'store the net salary
    Dim total As Decimal
    'store the final result number
    Dim final As Decimal
    'store the value of the basic salary
    Dim basicSalary As Decimal
    'store the value of the travel allowance
    Dim travelAllowance As Decimal
    'store the value of the subsistance allowance
    Dim subsistanceAllowance As Decimal
    'store the value of the cadre
    Dim cadre As Decimal
    'store the value of the cadre variance
    Dim cadreVariance As Decimal
    'store the value of the annual increment
    Dim AnnualIncrement As Decimal
    'store the value of the other rights
    Dim OtherRights As Decimal
    'store the value of the temporary reward add
    Dim temporaryRewardAdd As Decimal
    'store the value of the social furthermore
    Dim socialFurthermore As Decimal
    'store the value of the Irregularly
    Dim Irregularly As Decimal

End Class
