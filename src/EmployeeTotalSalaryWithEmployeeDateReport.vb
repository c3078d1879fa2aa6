' Report class with no members, relying entirely on Crystal's ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryWithEmployeeDateReport
    Inherits ReportClass
End Class
