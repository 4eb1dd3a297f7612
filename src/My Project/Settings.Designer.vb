Namespace My

    ' The program's settings: the connection string of the movie database, a SQLite file in the
    ' program's folder ("|DataDirectory|"); the program's .exe.config can point it elsewhere.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|/Movie_SK.db")>
        Public ReadOnly Property Movie_SKConnectionString() As String
            Get
                Return CType(Me("Movie_SKConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Movie_SK_v2._0.My.MySettings
            Get
                Return Global.Movie_SK_v2._0.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
