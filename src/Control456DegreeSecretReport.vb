''' <summary>
''' An empty subclass of the Crystal Reports ReportClass, inheriting all of its report behavior.
''' </summary>
Public Class Control456DegreeSecretReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
