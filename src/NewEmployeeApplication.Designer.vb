'''<summary>
'''The strongly typed class for the report
'''</summary>
Public Class NewEmployeeApplication
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass


    Public Overrides Property ResourceName() As String
        Get
            Return "NewEmployeeApplication.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    '''<summary>
    '''Indicates whether the report is generated with new generator or not.
    '''</summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "NewEmployeeApplication.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(false)> _
    Public ReadOnly Property Section1() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(false)> _
    Public ReadOnly Property Section2() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(false)>
    Public ReadOnly Property Section4() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(false)> _
    Public ReadOnly Property Section5() As Global.CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
