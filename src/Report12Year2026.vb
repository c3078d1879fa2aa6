''' <summary>
''' Crystal Reports report class whose loading, data and export behaviour come from ReportClass.
''' </summary>
Public Class Report12Year2026
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
