Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("localhost")> _
        Public Property ChatServer() As String
            Get
                Return CType(Me("ChatServer"), String)
            End Get
            Set(ByVal value As String)
                Me("ChatServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("6667")> _
        Public Property ChatPort() As Integer
            Get
                Return CType(Me("ChatPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ChatPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("#listeners")> _
        Public Property ChatChannel() As String
            Get
                Return CType(Me("ChatChannel"), String)
            End Get
            Set(ByVal value As String)
                Me("ChatChannel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/version.txt")> _
        Public Property UpdateUrl() As String
            Get
                Return CType(Me("UpdateUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateUrl") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
