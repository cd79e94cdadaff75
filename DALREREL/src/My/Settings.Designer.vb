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

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1100LastView() As String
            Get
                Return CType(Me("A1100LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1100LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1120LastView() As String
            Get
                Return CType(Me("A1120LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1120LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1400LastView() As String
            Get
                Return CType(Me("A1400LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1400LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1720LastView() As String
            Get
                Return CType(Me("A1720LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1720LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1730LastView() As String
            Get
                Return CType(Me("A1730LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1730LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1750LastView() As String
            Get
                Return CType(Me("A1750LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1750LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A1760LastView() As String
            Get
                Return CType(Me("A1760LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A1760LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A2000LastView() As String
            Get
                Return CType(Me("A2000LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A2000LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A3070LastView() As String
            Get
                Return CType(Me("A3070LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A3070LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A3510LastView() As String
            Get
                Return CType(Me("A3510LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A3510LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A3700LastView() As String
            Get
                Return CType(Me("A3700LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A3700LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A4150LastView() As String
            Get
                Return CType(Me("A4150LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A4150LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A5001LastView() As String
            Get
                Return CType(Me("A5001LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A5001LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A5220LastView() As String
            Get
                Return CType(Me("A5220LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A5220LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6130LastView() As String
            Get
                Return CType(Me("A6130LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6130LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6130CLastView() As String
            Get
                Return CType(Me("A6130CLastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6130CLastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6150LastView() As String
            Get
                Return CType(Me("A6150LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6150LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6170LastView() As String
            Get
                Return CType(Me("A6170LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6170LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6240LastView() As String
            Get
                Return CType(Me("A6240LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6240LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6500LastView() As String
            Get
                Return CType(Me("A6500LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6500LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A6910LastView() As String
            Get
                Return CType(Me("A6910LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A6910LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A7100LastView() As String
            Get
                Return CType(Me("A7100LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A7100LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property A8900LastView() As String
            Get
                Return CType(Me("A8900LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("A8900LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AINQ6LastView() As String
            Get
                Return CType(Me("AINQ6LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("AINQ6LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AINQ7LastView() As String
            Get
                Return CType(Me("AINQ7LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("AINQ7LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property B0000LastView() As String
            Get
                Return CType(Me("B0000LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("B0000LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property I3080LastView() As String
            Get
                Return CType(Me("I3080LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("I3080LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MPC242LastView() As String
            Get
                Return CType(Me("MPC242LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("MPC242LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTL1200LastView() As String
            Get
                Return CType(Me("UTL1200LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("UTL1200LastView") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute("Default"), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property I3200LastView() As String
            Get
                Return CType(Me("I3200LastView"), String)
            End Get
            Set(ByVal value As String)
                Me("I3200LastView") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.DALREREL.My.MySettings
            Get
                Return Global.DALREREL.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
