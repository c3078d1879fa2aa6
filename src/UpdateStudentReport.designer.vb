Public Class UpdateStudentReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Private ReportResourceName As String = "UpdateStudentReport.rpt"
    Private NewGeneratorOnEveryPage As Boolean = True
    Private ReportFullResourceName As String = "StudentManagement.UpdateStudentReport.rpt"

    Public Overrides Property ResourceName() As String
        Get
            Return CStr(Me.ReportResourceName)
        End Get
        Set(ByVal value As String)
            Me.ReportResourceName = value
        End Set
    End Property
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return CBool(Me.NewGeneratorOnEveryPage)
        End Get
        Set(ByVal value As Boolean)
            Me.NewGeneratorOnEveryPage = value
        End Set
    End Property
    Public Overrides Property FullResourceName() As String
        Get
            Return CStr(Me.ReportFullResourceName)
        End Get
        Set(ByVal value As String)
            Me.ReportFullResourceName = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
