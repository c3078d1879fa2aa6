' Crystal Reports report type with no code beyond inheriting ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class EmployeeProposedIncreasementWithReport
    Inherits ReportClass
End Class
