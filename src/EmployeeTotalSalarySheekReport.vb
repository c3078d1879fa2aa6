' Empty ReportClass subclass; all report handling comes from the base class.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeTotalSalarySheekReport
    Inherits ReportClass
End Class
