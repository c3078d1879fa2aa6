' Binds a Crystal Reports report class to the embedded ClassesEnglishReport.rpt layout and exposes
' five report sections by position. The ReportClass base reads the name properties to find the
' layout, and the section accessors only work once that layout has populated ReportDefinition.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class ClassesEnglishReport
    Inherits ReportClass


    ''' <summary>
    ''' Assignments are dropped, so the resource name stays fixed and cannot be pointed at another
    ''' layout at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ClassesEnglishReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Returns the same literal as ResourceName, so renaming the layout file means updating both
    ''' getters together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "ClassesEnglishReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Indexes are zero-based: Section1 reads Sections(0) and Section5 reads Sections(4), which
    ''' fails if the layout has fewer than five sections.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property


End Class
