' Declares a Crystal report type that simply inherits ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryReport
    Inherits ReportClass
End Class
