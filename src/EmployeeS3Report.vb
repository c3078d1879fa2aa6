' Report class adding nothing to ReportClass; all behaviour is inherited.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeS3Report
    Inherits ReportClass
End Class
