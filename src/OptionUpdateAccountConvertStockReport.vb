' Defines a Crystal Reports report type that inherits ReportClass and adds no members.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine


Public Class OptionUpdateAccountConvertStockReport
    Inherits ReportClass
End Class
