' Gives Crystal Reports a strongly typed wrapper for the embedded
' WithoutLogoBusListReportBusTimeCity.rpt layout. Overridden name properties return fixed literals
' that point the engine at that resource. The Section properties fetch the loaded
' ReportDefinition's sections by position.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Public Class WithoutLogoBusListReportBusTimeCity
    Inherits ReportClass

    ''' <summary>
    ''' Assignments fall into the empty setter, so reads always yield this literal.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "WithoutLogoBusListReportBusTimeCity.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed at True; like the name properties, its setter discards any value given.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Must equal the embedded resource's namespace-qualified name, so renaming the .rpt or
            ' the root namespace means editing this string.
            Return "StudentManagement.WithoutLogoBusListReportBusTimeCity.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid and designer serialization, as the value is looked up each
    ''' time.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            ' Fifth section by position; changing section order in the .rpt changes what this
            ' returns.
            Return ReportDefinition.Sections(4)
        End Get
    End Property
End Class
