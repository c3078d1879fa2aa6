' Crystal Reports report class deriving from ReportClass, which the Engine import brings into
' scope.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Public Class Report41
    Inherits ReportClass
End Class
