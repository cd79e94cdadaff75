Option Strict On
Option Explicit On

Namespace My

    ''' <summary>A6150's settings: the program title shown in the window and the Info panel.</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the single instance so that access from several threads is
        ''' serialized; every caller reaches this one object through Default.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' The setting is application-scoped, so it is read-only at run time; when the config file
        ''' has no Title entry, "Material Maintenance" is returned.
        ''' </summary>
        <Global.System.Configuration.DefaultSettingValueAttribute("Material Maintenance"), _
         Global.System.Configuration.ApplicationScopedSettingAttribute()> _
        Public ReadOnly Property Title() As String
            Get
                Return CType(Me("Title"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        ''' <summary>
        ''' This lets code write My.Settings.Title instead of My.MySettings.Default.Title; both
        ''' reach the same synchronized instance.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.A6150.My.MySettings
            Get
                Return Global.A6150.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
