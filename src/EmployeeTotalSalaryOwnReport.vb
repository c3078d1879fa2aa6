' Report class with an empty body; behaviour comes from ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryOwnReport
    Inherits ReportClass
End Class
