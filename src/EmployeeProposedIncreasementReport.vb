' Declares no members, inheriting all loading and rendering from Crystal's ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeProposedIncreasementReport
    Inherits ReportClass
End Class
