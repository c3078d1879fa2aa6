''' <summary>
''' An empty ReportClass subclass, so every report operation uses the inherited Crystal Reports
''' engine.
''' </summary>
Public Class Control123DegreeSubjectReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
