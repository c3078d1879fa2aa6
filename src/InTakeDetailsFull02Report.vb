''' <summary>
''' Crystal Reports report type built on the inherited ReportClass engine base.
''' </summary>
Public Class InTakeDetailsFull02Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
