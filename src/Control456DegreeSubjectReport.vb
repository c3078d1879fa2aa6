''' <summary>
''' A Crystal Reports report type with an empty body; ReportClass supplies all its behavior.
''' </summary>
Public Class Control456DegreeSubjectReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
