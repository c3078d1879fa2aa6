' Holds private form-level SQL connections, commands and adapters, a dataset, string values and
' integer counters that last for the form instance's lifetime.
Imports System.Drawing.Printing
Imports System.Management
Imports System.Data.SqlClient
Partial Public Class optionUploadStudentMissedForm

    Dim webConnectionMissed As SqlConnection
    Dim sqlcommand, webSqlCommand, statSqlCommand As SqlCommand
    Dim adapter, webAdapter, statAdapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim statValue, classValue, deptValue, classesValue As String
    Dim steps, RecordValue, counter As Integer

End Class
