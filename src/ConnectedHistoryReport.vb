''' <summary>
''' A Crystal Reports report class with no members of its own; all behavior comes from ReportClass.
''' </summary>
Public Class ConnectedHistoryReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
