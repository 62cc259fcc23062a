Namespace My

    ''' <summary>
    ''' The program's settings, application-scoped: they are read from the exe's .config.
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
        ''' The main link's address, "host" or "host:port"; empty leaves the link unused.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property MainIP() As String
            Get
                Return CType(Me("MainIP"), String)
            End Get
        End Property

        ''' <summary>
        ''' The show link's address, as MainIP.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property ShowIP() As String
            Get
                Return CType(Me("ShowIP"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public ReadOnly Property ModAddr() As Byte
            Get
                Return CType(Me("ModAddr"), Byte)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public ReadOnly Property ModAddrShow() As Byte
            Get
                Return CType(Me("ModAddrShow"), Byte)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.FPC1000M_D.My.MySettings
            Get
                Return Global.FPC1000M_D.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
