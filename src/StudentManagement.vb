' Declares a series of cached report components that share one shape. Each type derives from
' Component so it can be placed on a Windows Forms designer surface, and each implements the
' Crystal Reports ICachedReport interface, which report viewers query for cacheability, cache key,
' timeout and a fresh report instance. Each type also borrows the Crystal report icon for the
' toolbox. No type shares state with another, and none depends on call order.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' ToolboxBitmap with a type and a name looks up report.bmp as a resource in the assembly that
''' defines ExportOptions, so the icon comes from the Crystal shared library; it changes only how
''' the toolbox shows the type.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedStudentTestRoomReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedStudentTotalDegreesReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' Inheriting Component lets a form designer add an instance to the form's components container,
''' which then disposes it together with the form.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedStudentWaslSerialReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedStudentWorkerSonReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedUpdateStudentReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' Implementing ICachedReport is what lets a Crystal report viewer treat this type as a cache-aware
''' report source rather than a plain report object.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedVisitorEnglishNewReportFinal
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedVisitorNewReportFinal
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' Each class stands alone with no shared base beyond Component, so changing how one report caches
''' leaves every other declaration here untouched.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedVisitorsNewReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedVisitorsReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The attribute, base type and interface are repeated on each declaration rather than inherited,
''' so a new cached report must copy the whole header, including the Implements line.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWantJobEmployeeStudyReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWantJobEmployeeStudyReportOther
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWebHomeworkReviewReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The WithoutLogo types are declared exactly like the ones above, with the same icon, base and
''' interface.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusAccountReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The bus list variants combine the suffixes Stat, ClassDept, Dept, BusTime and City, and each
''' combination is its own type, so choosing a variant means choosing the matching class name, not
''' setting a property.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportBusTime
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportBusTimeCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStat
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The BusTime and City suffixes stack in that order, as in StatBusTimeCity, which a new variant's
''' name should follow to stay consistent with its neighbours.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatBusTime
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatBusTimeCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The ClassDept group mirrors the Dept group below suffix for suffix, so adding a suffix to one
''' group usually means adding the same suffix to the other.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatClassDept
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatClassDeptBusTime
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatClassDeptBusTimeCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatClassDeptCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatDept
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatDeptBusTime
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' Renaming any of these types changes the name that forms and code refer to, so every existing
''' reference must be updated or it stops compiling.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatDeptBusTimeCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoBusListReportStatDeptCity
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoOrederPayedBusReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The afternoon and morning bus set details are separate types, so each period gets its own
''' component and can be cached on its own.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoStudentBusSetDetailsAfternoonReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoStudentBusSetDetailsMorningReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
''' <summary>
''' The general bus set details type keeps the same header as the period-specific ones beside it.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedWithoutLogoStudentBusSetDetailsReport
    Inherits System.ComponentModel.Component
    Implements ICachedReport

End Class
