Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' SageSDOObjects' own settings, read from the host program's config file section
    ''' SageSDOObjects.My.MySettings. DownloadSite is where the SDO installers are offered from;
    ''' by default it points at this machine.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1")>
        Public ReadOnly Property DownloadSite() As String
            Get
                Return CType(Me("DownloadSite"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.SageSDOObjects.My.MySettings
            Get
                Return Global.SageSDOObjects.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
