Namespace My

    ' The program's settings: the connection to the registration server (App.config's applicationSettings).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=rayregdata;User ID=renbetro;Password=renbetro")>
        Public ReadOnly Property rayregdataConnectionString() As String
            Get
                Return CType(Me("rayregdataConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.RenbeTro.My.MySettings
            Get
                Return Global.RenbeTro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
