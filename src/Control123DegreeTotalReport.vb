''' <summary>
''' A Crystal Reports report class that declares no members and relies entirely on ReportClass.
''' </summary>
Public Class Control123DegreeTotalReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
