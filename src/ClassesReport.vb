' Connects the embedded ClassesReport.rpt layout to a Crystal Reports ReportClass and surfaces
' five of its sections as typed properties. The base class uses the resource name getters to load
' the layout, after which each SectionN property returns the section at position N minus 1.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class ClassesReport
    Inherits ReportClass


    ''' <summary>
    ''' The literal must match the embedded file's name for the base class to find the layout; any
    ''' assigned value is discarded.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ClassesReport.rpt"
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
    ''' Returns the bare file name, identical to ResourceName, with no namespace prefix.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "ClassesReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' For example, Section3 maps to Sections(2); the attributes keep all five accessors out of the
    ''' property grid and designer-generated code.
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
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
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
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property


End Class
