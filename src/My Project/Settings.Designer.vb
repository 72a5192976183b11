Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'The local MariaDB database and user that database/schema.sql creates.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("server=localhost;port=3306;database=likeit;user id=likeit;password=likeit")> _
        Public ReadOnly Property DBConnection() As String
            Get
                Return CType(Me("DBConnection"), String)
            End Get
        End Property

        'The account of classLoginMD5: a user name and the MD5 hash of its password. Empty, so no
        'account is built in; set both in Homework1.exe.config.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property LoginName() As String
            Get
                Return CType(Me("LoginName"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property LoginPasswordHash() As String
            Get
                Return CType(Me("LoginPasswordHash"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Homework1.My.MySettings
            Get
                Return Global.Homework1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
