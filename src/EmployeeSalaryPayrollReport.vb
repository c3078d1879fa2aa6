' Empty Crystal Reports class; its behaviour comes from the ReportClass base.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeSalaryPayrollReport
    Inherits ReportClass
End Class
