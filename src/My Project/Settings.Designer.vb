Namespace My

    ''' <summary>
    ''' The program's settings (App.config): the archive's server and login, the school's serial,
    ''' the cities database and the addresses of the services the program calls. Every address
    ''' points at this machine.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public Property server() As String
            Get
                Return CType(Me("server"), String)
            End Get
            Set(value As String)
                Me("server") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("garbeto")>
        Public Property userid() As String
            Get
                Return CType(Me("userid"), String)
            End Get
            Set(value As String)
                Me("userid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("garbeto")>
        Public Property password() As String
            Get
                Return CType(Me("password"), String)
            End Get
            Set(value As String)
                Me("password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1001")>
        Public Property codseri() As String
            Get
                Return CType(Me("codseri"), String)
            End Get
            Set(value As String)
                Me("codseri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("server=localhost;userid=garbeto;password=garbeto;database=citta")>
        Public Property strconncitta() As String
            Get
                Return CType(Me("strconncitta"), String)
            End Get
            Set(value As String)
                Me("strconncitta") = value
            End Set
        End Property

        ' Service addresses (one property each, named after the service), added by each part.
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.GarbeTo.My.MySettings
            Get
                Return Global.GarbeTo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
