Namespace My

    ''' <summary>
    ''' The program's settings. ViralConnectionString points at Viral.db beside the program; a
    ''' test points |DataDirectory| elsewhere.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|Viral.db")>
        Public ReadOnly Property ViralConnectionString() As String
            Get
                Return CType(Me("ViralConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Viral.My.MySettings
            Get
                Return Global.Viral.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
