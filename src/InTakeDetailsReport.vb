''' <summary>
''' Crystal Reports report type built on the inherited ReportClass engine base.
''' </summary>
Public Class InTakeDetailsReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
