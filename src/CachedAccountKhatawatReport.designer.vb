Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.ComponentModel

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Partial Public Class CachedAccountKhatawatReport
    Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport
End Class
