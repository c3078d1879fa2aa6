' Crystal Reports class defining nothing beyond its ReportClass inheritance.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryOneSheekReport
    Inherits ReportClass
End Class
