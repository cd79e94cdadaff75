Option Strict On
Option Explicit On

Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's settings provider writes every user setting on Save, one still at its default as empty
        ' text that the next start reads instead of the default: each is given its own value first.
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLServerName() As String
            Get
                Return CType(Me("SQLServerName"), String)
            End Get
            Set(ByVal value As String)
                Me("SQLServerName") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("HS61"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLCatalogName() As String
            Get
                Return CType(Me("SQLCatalogName"), String)
            End Get
            Set(ByVal value As String)
                Me("SQLCatalogName") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("sa"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLUserName() As String
            Get
                Return CType(Me("SQLUserName"), String)
            End Get
            Set(ByVal value As String)
                Me("SQLUserName") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLPassword() As String
            Get
                Return CType(Me("SQLPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("SQLPassword") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserPassword() As String
            Get
                Return CType(Me("UserPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("UserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("server=127.0.0.1;database=PUB;user id=sa;password=;Pooling=False"), _
         Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PUBConnectionString() As String
            Get
                Return CType(Me("PUBConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.ZenvoMex.My.MySettings
            Get
                Return Global.ZenvoMex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
