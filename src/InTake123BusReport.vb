''' <summary>
''' Crystal Reports report type built on the inherited ReportClass engine base.
''' </summary>
Public Class InTake123BusReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
