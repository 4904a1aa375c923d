Namespace My

    ' The user's options, kept from one run to the next (Settings.settings).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")> _
        Public Property WindowPosition() As Global.System.Drawing.Point
            Get
                Return CType(Me("WindowPosition"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("WindowPosition") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("No")> _
        Public Property AlwaysOnTop() As String
            Get
                Return CType(Me("AlwaysOnTop"), String)
            End Get
            Set(ByVal value As String)
                Me("AlwaysOnTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")> _
        Public Property SoundsOn() As String
            Get
                Return CType(Me("SoundsOn"), String)
            End Get
            Set(ByVal value As String)
                Me("SoundsOn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("No")> _
        Public Property AutoSendOn() As String
            Get
                Return CType(Me("AutoSendOn"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoSendOn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")> _
        Public Property ShowHideWindow() As String
            Get
                Return CType(Me("ShowHideWindow"), String)
            End Get
            Set(ByVal value As String)
                Me("ShowHideWindow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartRound() As String
            Get
                Return CType(Me("StartRound"), String)
            End Get
            Set(ByVal value As String)
                Me("StartRound") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Mini_Bump_Card.My.MySettings
            Get
                Return Global.Mini_Bump_Card.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
