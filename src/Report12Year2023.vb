''' <summary>
''' Crystal Reports report class that takes its loading and export behaviour from ReportClass.
''' </summary>
Public Class Report12Year2023
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
