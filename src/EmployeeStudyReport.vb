' Report class with no members of its own, relying on ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeStudyReport
    Inherits ReportClass
End Class
