' Binds a Crystal Reports layout, stored as an embedded resource, to a strongly typed class
' derived from the engine's ReportClass. The resource names overridden here identify the .rpt file
' in the assembly, and the five Section properties expose its sections by position. Each
' overridden property behaves as a constant because its setter discards the assigned value.
Option Strict Off
Option Explicit On


Public Class WebHomeworkReviewReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter ignores its value, so reads always return the fixed string below.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RENTELIO.WebHomeworkReviewReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always reports true; any assignment is dropped.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returns the same string as ResourceName, so keep the two in step if the embedded resource is
    ''' renamed.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "RENTELIO.WebHomeworkReviewReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property


    ''' <summary>
    ''' Hidden from the property browser and skipped by designer serialization, because it is only a
    ''' read-only view into ReportDefinition.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are zero-based, so SectionN reads index N-1; Section1 reads index 0.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property


    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property


    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property


    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property


    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the fifth section, so the layout must contain at least five sections or
            ' this lookup fails.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property


End Class
