Option Strict On
Option Explicit On

Namespace My

    'The application's settings; each default can be changed in the program's .config file.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'The registration server that confirms a registration key.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8085/register/")> _
        Public ReadOnly Property RegistrationServer() As String
            Get
                Return CType(Me("RegistrationServer"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.SipProfessionalVoiceCallManager2.My.MySettings
            Get
                Return Global.SipProfessionalVoiceCallManager2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
