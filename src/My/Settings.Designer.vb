Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=C:\CalvaTor\db\CalvaTor.sdf;Encrypt Database=True;Password=YOUR_DB_PASSWORD;File Mode=read write;Persist Security Info=False;")> _
        Public ReadOnly Property CalvaTorConnectionString() As String
            Get
                Return CType(Me("CalvaTorConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PictureFolder() As String
            Get
                Return CType(Me("PictureFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("PictureFolder") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Restoration_Helper.My.MySettings
            Get
                Return Global.Restoration_Helper.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
