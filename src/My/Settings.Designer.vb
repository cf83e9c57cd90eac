'The program's settings: My.Settings (JalteNix.Settings) and My.MySettings, which the TableAdapters and the
'LINQ data contexts read, are one and the same object.
<Global.System.Configuration.SettingsProvider(GetType(Global.System.Configuration.LocalFileSettingsProvider))>
Partial Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings()), Settings)

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
     Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14330;Initial Catalog=DrateNex Office;User ID=sa;Password=sa")>
    Public Property DrateNex_OfficeConnectionString() As String
        Get
            Return CType(Me("DrateNex_OfficeConnectionString"), String)
        End Get
        Set(value As String)
            Me("DrateNex_OfficeConnectionString") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property ip() As String
        Get
            Return CType(Me("ip"), String)
        End Get
        Set(value As String)
            Me("ip") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property uname() As String
        Get
            Return CType(Me("uname"), String)
        End Get
        Set(value As String)
            Me("uname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property password() As String
        Get
            Return CType(Me("password"), String)
        End Get
        Set(value As String)
            Me("password") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property rea() As Boolean
        Get
            Return CType(Me("rea"), Boolean)
        End Get
        Set(value As Boolean)
            Me("rea") = value
        End Set
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8731/CloudStudio.asmx")>
    Public ReadOnly Property CloudStudioSoapUrl() As String
        Get
            Return CType(Me("CloudStudioSoapUrl"), String)
        End Get
    End Property

    'The update server the update checks read Version.txt and Version.zip from.
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("ftp://127.0.0.1:2121/")>
    Public ReadOnly Property UpdateServerUrl() As String
        Get
            Return CType(Me("UpdateServerUrl"), String)
        End Get
    End Property
End Class

Namespace My
    Friend NotInheritable Class MySettings
        Public Shared ReadOnly Property [Default]() As Global.JalteNix.Settings
            Get
                Return Global.JalteNix.Settings.Default
            End Get
        End Property
    End Class
End Namespace
