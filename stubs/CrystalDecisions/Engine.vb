' Stand-in for the Crystal Reports engine, which does not run here: a report is a component that
' names its .rpt resource and holds the five sections that a blank report has. It renders nothing.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
        Public ReadOnly Property ReportDefinition As New ReportDefinition()
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New System.Collections.Generic.List(Of Section) From {
            New Section("ReportHeaderSection1"), New Section("PageHeaderSection1"),
            New Section("DetailSection1"), New Section("ReportFooterSection1"),
            New Section("PageFooterSection1")}
    End Class

    Public Class Section
        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

End Namespace
