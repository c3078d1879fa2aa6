' Report type adding no members, using ReportClass for all its behaviour.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryBankAccountReport
    Inherits ReportClass
End Class
