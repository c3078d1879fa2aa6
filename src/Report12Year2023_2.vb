''' <summary>
''' Crystal Reports report class; all its report handling is inherited from ReportClass.
''' </summary>
Public Class Report12Year2023_2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
