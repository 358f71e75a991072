Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataFilePath() As String
            Get
                Return CType(Me("DataFilePath"), String)
            End Get
            Set
                Me("DataFilePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NorvaTor")>  _
        Public Property AppCompany() As String
            Get
                Return CType(Me("AppCompany"), String)
            End Get
            Set
                Me("AppCompany") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Order Importer")>  _
        Public Property AppTitle() As String
            Get
                Return CType(Me("AppTitle"), String)
            End Get
            Set
                Me("AppTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UpdateRequired() As Boolean
            Get
                Return CType(Me("UpdateRequired"), Boolean)
            End Get
            Set
                Me("UpdateRequired") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property IsFirstRun() As Boolean
            Get
                Return CType(Me("IsFirstRun"), Boolean)
            End Get
            Set
                Me("IsFirstRun") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseProxy() As Boolean
            Get
                Return CType(Me("UseProxy"), Boolean)
            End Get
            Set
                Me("UseProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseIEProxySettings() As Boolean
            Get
                Return CType(Me("UseIEProxySettings"), Boolean)
            End Get
            Set
                Me("UseIEProxySettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProxyAddress() As String
            Get
                Return CType(Me("ProxyAddress"), String)
            End Get
            Set
                Me("ProxyAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8080")>  _
        Public Property ProxyPort() As String
            Get
                Return CType(Me("ProxyPort"), String)
            End Get
            Set
                Me("ProxyPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProxyUserName() As String
            Get
                Return CType(Me("ProxyUserName"), String)
            End Get
            Set
                Me("ProxyUserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProxyPassword() As String
            Get
                Return CType(Me("ProxyPassword"), String)
            End Get
            Set
                Me("ProxyPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProxyDomain() As String
            Get
                Return CType(Me("ProxyDomain"), String)
            End Get
            Set
                Me("ProxyDomain") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property SheduleInterval() As Integer
            Get
                Return CType(Me("SheduleInterval"), Integer)
            End Get
            Set
                Me("SheduleInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsingSimpleShedule() As Boolean
            Get
                Return CType(Me("UsingSimpleShedule"), Boolean)
            End Get
            Set
                Me("UsingSimpleShedule") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockJobEditor() As Boolean
            Get
                Return CType(Me("LockJobEditor"), Boolean)
            End Get
            Set
                Me("LockJobEditor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockOrderEditor() As Boolean
            Get
                Return CType(Me("LockOrderEditor"), Boolean)
            End Get
            Set
                Me("LockOrderEditor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockPreferences() As Boolean
            Get
                Return CType(Me("LockPreferences"), Boolean)
            End Get
            Set
                Me("LockPreferences") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockHistoryData() As Boolean
            Get
                Return CType(Me("LockHistoryData"), Boolean)
            End Get
            Set
                Me("LockHistoryData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AdminPassword() As String
            Get
                Return CType(Me("AdminPassword"), String)
            End Get
            Set
                Me("AdminPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuppressWelcome() As Boolean
            Get
                Return CType(Me("SuppressWelcome"), Boolean)
            End Get
            Set
                Me("SuppressWelcome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property SubscriptionReminderDays() As Integer
            Get
                Return CType(Me("SubscriptionReminderDays"), Integer)
            End Get
            Set
                Me("SubscriptionReminderDays") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LiveUpdateKey() As String
            Get
                Return CType(Me("LiveUpdateKey"), String)
            End Get
            Set
                Me("LiveUpdateKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideCustomFieldsWarning() As Boolean
            Get
                Return CType(Me("HideCustomFieldsWarning"), Boolean)
            End Get
            Set
                Me("HideCustomFieldsWarning") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuppressCsvMapperTips() As Boolean
            Get
                Return CType(Me("SuppressCsvMapperTips"), Boolean)
            End Get
            Set
                Me("SuppressCsvMapperTips") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:18080/help/")>  _
        Public ReadOnly Property HelpWebSiteURL() As String
            Get
                Return CType(Me("HelpWebSiteURL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:18080/SubscriptionService.asmx")>  _
        Public ReadOnly Property OrderImporter_SubscriptionService_WebService() As String
            Get
                Return CType(Me("OrderImporter_SubscriptionService_WebService"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:18080/liveupdate/CheckForUpdates")>  _
        Public ReadOnly Property LiveUpdateURL() As String
            Get
                Return CType(Me("LiveUpdateURL"), String)
            End Get
        End Property
    End Class
End Namespace
