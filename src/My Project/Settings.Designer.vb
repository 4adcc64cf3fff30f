Namespace My

    'The program's settings; FirstUsage is user-scoped, so it can be written and saved.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FirstUsage() As Boolean
            Get
                Return CType(Me("FirstUsage"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FirstUsage") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.MultiNote.My.MySettings
            Get
                Return Global.MultiNote.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
