'''<summary>
'''Summary description for CachedReport12MenuReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12MenuReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Motaba.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Motaba
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Motaba2.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Motaba2
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Segel.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Segel
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Segel2016.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Segel2016
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Segel2021.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Segel2021
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Segel2022.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Segel2022
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12SegelKhanka.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12SegelKhanka
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Small.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Small
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Stmara31.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Stmara31
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12StudentDegreesReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12StudentDegreesReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithDegrees.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithDegrees
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithDegreesGov.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithDegreesGov
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithDegreesGov2016.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithDegreesGov2016
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithDegreesGov2018.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithDegreesGov2018
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithoutOctober.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithoutOctober
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithoutSetNumber.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithoutSetNumber
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithSetNumber.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithSetNumber
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithSetNumberIn.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithSetNumberIn
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12WithStatus.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12WithStatus
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2013.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2013
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2014.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2014
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2015.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2015
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2023.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2023
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2023_2.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2023_2
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport12Year2026.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport12Year2026
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport41.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport41
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedReport41New.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedReport41New
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountOutReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountOutReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountOutWithoutOutReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountOutWithoutOutReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountReportClass.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountReportClass
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountReportDept.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountReportDept
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountReportStat.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountReportStat
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountReportStatDept.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountReportStatDept
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountSuadiReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountSuadiReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountTotalReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountTotalReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountWithoutOutReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountWithoutOutReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountWithoutOutReportClass.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountWithoutOutReportClass
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountWithoutOutReportDept.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountWithoutOutReportDept
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountWithoutOutReportStat.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountWithoutOutReportStat
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSchoolAccountWithoutOutReportStatDept.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSchoolAccountWithoutOutReportStatDept
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberAccount2Report.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberAccount2Report
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberAccountReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberAccountReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberDoubleReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberDoubleReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberDReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberDReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberOneReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberOneReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSetInNumberWebAccountReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSetInNumberWebAccountReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedSitInPasswordReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedSitInPasswordReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolDeptReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolDeptReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolStatClassDeptReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolStatClassDeptReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolStatClassReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolStatClassReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolStatDeptReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolStatDeptReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceSchoolStatReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceSchoolStatReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceStatClassDeptReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceStatClassDeptReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceStatClassReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceStatClassReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class

'''<summary>
'''Summary description for CachedStatusPlaceStatDeptReport.
'''</summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedStatusPlaceStatDeptReport
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport
End Class
