Namespace My

    ' The program's settings (Settings.settings). contodb is the connection that Mod2's helpers open: it is
    ' set from the decrypted conn.txt when the settings load, so that it names the login's database.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Private Sub MySettings_SettingsLoaded(sender As Object, e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Me.Item("contodb") = conn_string()
        End Sub

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public ReadOnly Property contodb() As String
            Get
                Return CType(Me("contodb"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property user_in() As String
            Get
                Return CType(Me("user_in"), String)
            End Get
            Set(value As String)
                Me("user_in") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property default_stor() As String
            Get
                Return CType(Me("default_stor"), String)
            End Get
            Set(value As String)
                Me("default_stor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property default_box() As String
            Get
                Return CType(Me("default_box"), String)
            End Get
            Set(value As String)
                Me("default_box") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property default_sale() As String
            Get
                Return CType(Me("default_sale"), String)
            End Get
            Set(value As String)
                Me("default_sale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Branch_Id() As String
            Get
                Return CType(Me("Branch_Id"), String)
            End Get
            Set(value As String)
                Me("Branch_Id") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Branch_Name() As String
            Get
                Return CType(Me("Branch_Name"), String)
            End Get
            Set(value As String)
                Me("Branch_Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property stor_id() As String
            Get
                Return CType(Me("stor_id"), String)
            End Get
            Set(value As String)
                Me("stor_id") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("welnerex")>
        Public ReadOnly Property db() As String
            Get
                Return CType(Me("db"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.welnerex.My.MySettings
            Get
                Return Global.welnerex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
