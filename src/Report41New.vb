''' <summary>
''' Crystal Reports report class that inherits its loading and export behaviour from ReportClass.
''' </summary>
Public Class Report41New
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
