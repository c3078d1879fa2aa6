' Crystal Reports class whose only content is inheritance from ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeWordReport
    Inherits ReportClass
End Class
