' Stand-in for the Crystal Reports runtime, which does not run here: the types that the report
' components and the print preview form name, with no behaviour of their own.
Namespace CrystalDecisions.Shared
    Public Class ExportOptions
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
    End Interface
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control
    End Class
End Namespace
