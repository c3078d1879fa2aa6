''' <summary>
''' A Crystal Reports report type that adds nothing to the inherited ReportClass engine.
''' </summary>
Public Class Control123DegreeSecretReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
