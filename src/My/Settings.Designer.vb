Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property skinFile() As String
            Get
                Return CType(Me("skinFile"),String)
            End Get
            Set
                Me("skinFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dataBaseYear() As String
            Get
                Return CType(Me("dataBaseYear"),String)
            End Get
            Set
                Me("dataBaseYear") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ResultDate() As String
            Get
                Return CType(Me("ResultDate"),String)
            End Get
            Set
                Me("ResultDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FirstTime")>  _
        Public Property applicationStatus() As String
            Get
                Return CType(Me("applicationStatus"),String)
            End Get
            Set
                Me("applicationStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fingerPrintDataBase() As String
            Get
                Return CType(Me("fingerPrintDataBase"),String)
            End Get
            Set
                Me("fingerPrintDataBase") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property UserDefault() As String
            Get
                Return CType(Me("UserDefault"),String)
            End Get
            Set
                Me("UserDefault") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property UpdateAppVersion() As String
            Get
                Return CType(Me("UpdateAppVersion"),String)
            End Get
            Set
                Me("UpdateAppVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property UpdateAppRevision() As String
            Get
                Return CType(Me("UpdateAppRevision"),String)
            End Get
            Set
                Me("UpdateAppRevision") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase16ConnectionString() As String
            Get
                Return CType(Me("AcountDBase16ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase16ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase16ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase4ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase4ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase5ConnectionString() As String
            Get
                Return CType(Me("AcountDBase5ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase5ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase5ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBaseConnectionString2() As String
            Get
                Return CType(Me("AcountDBaseConnectionString2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBaseConnectionString1() As String
            Get
                Return CType(Me("AcountDBaseConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBaseConnectionString() As String
            Get
                Return CType(Me("AcountDBaseConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase4ConnectionString() As String
            Get
                Return CType(Me("AcountDBase4ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase000ConnectionString() As String
            Get
                Return CType(Me("AcountDBase000ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase4ConnectionString2() As String
            Get
                Return CType(Me("AcountDBase4ConnectionString2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase6ConnectionString() As String
            Get
                Return CType(Me("AcountDBase6ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase7ConnectionString() As String
            Get
                Return CType(Me("AcountDBase7ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase8ConnectionString() As String
            Get
                Return CType(Me("AcountDBase8ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase8ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase8ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase8ConnectionString2() As String
            Get
                Return CType(Me("AcountDBase8ConnectionString2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase8ConnectionString3() As String
            Get
                Return CType(Me("AcountDBase8ConnectionString3"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property RENTELIOConnectionString() As String
            Get
                Return CType(Me("RENTELIOConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase10ConnectionString() As String
            Get
                Return CType(Me("AcountDBase10ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase10ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase10ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase9ConnectionString1() As String
            Get
                Return CType(Me("AcountDBase9ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property AcountDBase13ConnectionString() As String
            Get
                Return CType(Me("AcountDBase13ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\sqlinstance;Initial Catalog=AcountDBase18;Persist Security "& _ 
            "Info=True;Integrated Security=True")>  _
        Public ReadOnly Property Basma() As String
            Get
                Return CType(Me("Basma"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.StudentManagement.My.MySettings
            Get
                Return Global.StudentManagement.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
