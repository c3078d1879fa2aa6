' Crystal Reports class whose behaviour is inherited wholly from ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryArchifeInsuranceReport
    Inherits ReportClass
End Class
