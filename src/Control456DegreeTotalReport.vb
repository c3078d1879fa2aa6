''' <summary>
''' A Crystal Reports report class that defines nothing itself and inherits everything from
''' ReportClass.
''' </summary>
Public Class Control456DegreeTotalReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
