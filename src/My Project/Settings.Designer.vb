Namespace My

    ''' <summary>The program's settings; each default stands here and the program's .config may override it.</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings =
            CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>The SQLite database; |DataDirectory| is the program's folder unless the AppDomain names another.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|/Biblioteka1.db")>
        Public ReadOnly Property Biblioteka1ConnectionString() As String
            Get
                Return CType(Me("Biblioteka1ConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Biblioteka2.My.MySettings
            Get
                Return Global.Biblioteka2.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
