Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' The School database on this machine (PostgreSQL, started by 017_Kapitel/db/start-db.sh).
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Host=localhost;Port=5432;Database=School;Username=school;Password=school;Search Path=dbo,public")>
        Public ReadOnly Property SchoolConnectionString() As String
            Get
                Return CType(Me("SchoolConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Kapitel.My.MySettings
            Get
                Return Global.Kapitel.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
