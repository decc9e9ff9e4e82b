Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("server=127.0.0.1;user id=dorbedex;password=dorbedex;database=caragavotersdb;port=3306;pooling=false")>
        Public ReadOnly Property caragavotersdbConnectionString() As String
            Get
                Return CType(Me("caragavotersdbConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("backup")>
        Public ReadOnly Property backupFolder() As String
            Get
                Return CType(Me("backupFolder"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.DorbeDex.My.MySettings
            Get
                Return Global.DorbeDex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
