' Wraps an embedded Crystal Reports layout in a typed class derived from the engine's ReportClass.
' The resource name comes from the base class, and the three resource-related properties ignore
' any value assigned to them. Five read-only accessors expose the loaded report definition's
' sections by zero-based position, so each one needs the definition to hold at least that many
' sections.
Imports System.ComponentModel
Public Class OptionUpdateAccountStockReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Reads come from the base class, and the empty setter discards assignments, so the resource
    ''' name cannot be redirected.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return MyBase.ResourceName
        End Get

        Set(ByVal value As String)
            ' Do nothing.
        End Set
    End Property

    ''' <summary>
    ''' Always reports False, and assignments are dropped.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean

        Get
            Return False
        End Get

        Set(ByVal value As Boolean)
            ' Do nothing.
        End Set

    End Property

    ''' <summary>
    ''' Returns an empty string whatever value was assigned.
    ''' </summary>
    Public Overrides Property FullResourceName() As String

        Get
            Return String.Empty
        End Get

        Set(ByVal value As String)
            ' Do nothing.
        End Set

    End Property


    ''' <summary>
    ''' Hidden from the property grid and from designer serialization; Section1 maps to index 0, and
    ''' each later accessor reads one index higher.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property [Section1]() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property [Section2]() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property [Section3]() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property [Section4]() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property [Section5]() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class
