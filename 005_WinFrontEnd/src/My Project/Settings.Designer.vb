Option Strict On
Option Explicit On

Namespace My

    'Einstellungen der Anwendung (app.config): die Adresse des WebShop-Dienstes.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8085/DALLELIOWebShop.asmx")> _
        Public ReadOnly Property WinFrontEnd_localhost_DALLELIOWebShop() As String
            Get
                Return CType(Me("WinFrontEnd_localhost_DALLELIOWebShop"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WinFrontEnd.My.MySettings
            Get
                Return Global.WinFrontEnd.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
