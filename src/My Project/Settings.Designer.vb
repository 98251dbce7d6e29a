Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property StrikeAction() As String
            Get
                Return CType(Me("StrikeAction"), String)
            End Get
            Set(value As String)
                Me("StrikeAction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Blink() As String
            Get
                Return CType(Me("Blink"), String)
            End Get
            Set(value As String)
                Me("Blink") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Snakes_and_Ladders.My.MySettings
            Get
                Return Global.Snakes_and_Ladders.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
