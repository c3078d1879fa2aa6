' Has the same shape as StudentsCards_2Report: it derives from ReportClass and forwards
' ResourceName, NewGenerator and FullResourceName to the base without change. It exposes five
' layout sections through read-only properties keyed by fixed names. No section is cached, so each
' read goes back to ReportDefinition.Sections. That keeps the result tied to the definition
' currently loaded, but every name string must match a section in this report's layout.
Option Strict Off
Option Explicit On

Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.[Shared]

''' <summary>
''' ReportClass provides the ReportDefinition that the section lookups depend on.
''' </summary>
Public Class StudentsCards_6Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Both accessors delegate to MyBase, so setting this property behaves exactly as it does on
    ''' ReportClass.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return MyBase.ResourceName
        End Get
        Set(ByVal Value As String)
            MyBase.ResourceName = Value
        End Set
    End Property

    ''' <summary>
    ''' A plain pass-through; the base class alone decides what this flag affects.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return MyBase.NewGenerator
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NewGenerator = Value
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return MyBase.FullResourceName
        End Get
        Set(ByVal Value As String)
            MyBase.FullResourceName = Value
        End Set
    End Property

    ''' <summary>
    ''' Not browsable and not serialized by the designer, so it is reachable only from code.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each call repeats the name lookup, so holding the returned Section avoids repeated
            ' searches in tight loops.
            Return ReportDefinition.Sections("Section1")
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections("Section2")
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections("Section3")
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections("Section4")
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Fifth and last section accessor; its name string has to stay in step with the
            ' layout.
            Return ReportDefinition.Sections("Section5")
        End Get
    End Property

End Class
