Namespace Properties

<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings()), Settings)

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\GPSdb1.accdb")> _
    Public ReadOnly Property GPSdb1ConnectionString() As String
        Get
            Return CType(Me("GPSdb1ConnectionString"), String)
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property gmailver() As String
        Get
            Return CType(Me("gmailver"), String)
        End Get
        Set(ByVal value As String)
            Me("gmailver") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property jlat() As String
        Get
            Return CType(Me("jlat"), String)
        End Get
        Set(ByVal value As String)
            Me("jlat") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property jlng() As String
        Get
            Return CType(Me("jlng"), String)
        End Get
        Set(ByVal value As String)
            Me("jlng") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property jadd() As String
        Get
            Return CType(Me("jadd"), String)
        End Get
        Set(ByVal value As String)
            Me("jadd") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property jact() As String
        Get
            Return CType(Me("jact"), String)
        End Get
        Set(ByVal value As String)
            Me("jact") = value
        End Set
    End Property
End Class
End Namespace

Namespace My
Friend Module MySettingsProperty
    Friend ReadOnly Property Settings() As Global.GPShelper.Properties.Settings
        Get
            Return Global.GPShelper.Properties.Settings.Default
        End Get
    End Property
End Module
End Namespace
