' Empty subclass of ReportClass; every report operation comes from the base.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalaryArchifeReport
    Inherits ReportClass
End Class
