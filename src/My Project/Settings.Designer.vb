Option Strict On
Option Explicit On

Namespace My

    ' The module's settings (My Project/Settings.settings).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Key of the AES_ENCRYPT/AES_DECRYPT calls that keep the call-manager passwords in baselist.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("elveNixTonghwa")>
        Public ReadOnly Property ENC_PWD() As String
            Get
                Return CType(Me("ENC_PWD"), String)
            End Get
        End Property

        ' Password of the account intfuser that the blood pressure and height devices' program signs in to the database interface with.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("intfuser")>
        Public ReadOnly Property INTF_PWD() As String
            Get
                Return CType(Me("INTF_PWD"), String)
            End Get
        End Property

        ' Where the install programs and manuals are downloaded from: this machine, where scripts/env.sh serves stubs/download.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:18080")>
        Public ReadOnly Property DownloadUrl() As String
            Get
                Return CType(Me("DownloadUrl"), String)
            End Get
        End Property

        ' The departments last chosen as note recipients (frmMessage).
        <Global.System.Configuration.UserScopedSettingAttribute()>
        Public Property 쪽지_부서항목() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("쪽지_부서항목"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("쪽지_부서항목") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.elveNix.My.MySettings
            Get
                Return Global.elveNix.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
