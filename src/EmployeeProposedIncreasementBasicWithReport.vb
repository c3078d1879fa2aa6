' Empty report class whose behaviour comes entirely from the Crystal Reports ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeProposedIncreasementBasicWithReport
    Inherits ReportClass
End Class
