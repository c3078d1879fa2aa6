''' <summary>
''' Crystal Reports report class; loading, data binding and export come from ReportClass.
''' </summary>
Public Class Report12Year2015
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
