' Exposes an application-scoped web service endpoint address through one shared, synchronized
' settings instance and a module-level Settings property. MySettings reads the value by key from
' the ApplicationSettingsBase store, which falls back to the attribute default when configuration
' supplies none. MySettingsProperty forwards to that shared instance, so callers never create
' their own.
Namespace My

    Partial Friend Class MyApplication
    End Class
End Namespace

Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the single instance so concurrent callers can read it in a
        ''' thread-safe way.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat"),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl)>  _
        Public ReadOnly Property ValteTec_Service_TecdocService_TecdocToCatService() As String
            Get
                ' The key must match the property name exactly. The indexer returns Object, so
                ' CType converts it to String.
                Return CType(Me("ValteTec_Service_TecdocService_TecdocToCatService"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.ValteTec.Service.TecdocService.My.MySettings
            Get
                ' Every caller receives the same object as MySettings.Default.
                Return Global.ValteTec.Service.TecdocService.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
