' Declares a report type that only inherits the Crystal ReportClass engine.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeSecurityReport
    Inherits ReportClass
End Class
