''' <summary>
''' Crystal Reports report type built on the inherited ReportClass engine base.
''' </summary>
Public Class InOutTakeDetailsReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
