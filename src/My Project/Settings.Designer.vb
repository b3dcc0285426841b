Namespace My

    ''' <summary>
    ''' The settings of My Project/Settings.settings, whose values PACalculator.exe.config holds.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' The address of the text that holds the newest version number, which the user can
        ''' change in PACalculator.exe.config.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8787/version.txt")>
        Public ReadOnly Property updateUrl() As String
            Get
                Return CType(Me("updateUrl"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.PA_Calculator.My.MySettings
            Get
                Return Global.PA_Calculator.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
