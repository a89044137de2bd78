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

        ' Service addresses (one property each, named after the service), added by each part. They are
        ' application settings: read from App.config and never written to the user's settings.

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.2:8765/aggiornamenti/")>
        Public Property urlaggiornamenti() As String
            Get
                Return CType(Me("urlaggiornamenti"), String)
            End Get
            Set(value As String)
                Me("urlaggiornamenti") = value
            End Set
        End Property

        ' Licence practices: licence points balance of the drivers' portal (iscrdup, modConnPort)
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/portaleautomobilista/")>
        Public Property urlportaleautomobilista() As String
            Get
                Return CType(Me("urlportaleautomobilista"), String)
            End Get
            Set(value As String)
                Me("urlportaleautomobilista") = value
            End Set
        End Property

        ' Archives, tools and app: push notifications to the app users (msgapp)
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/notifiche/")>
        Public Property urlnotifiche() As String
            Get
                Return CType(Me("urlnotifiche"), String)
            End Get
            Set(value As String)
                Me("urlnotifiche") = value
            End Set
        End Property

        ' Archives, tools and app: photographers' photo download (scansione)
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/fotonline/")>
        Public Property urlfotonline() As String
            Get
                Return CType(Me("urlfotonline"), String)
            End Get
            Set(value As String)
                Me("urlfotonline") = value
            End Set
        End Property

        ' Archives, tools and app: files uploaded by the customers (scansione)
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/loaddati/")>
        Public Property urlloaddati() As String
            Get
                Return CType(Me("urlloaddati"), String)
            End Get
            Set(value As String)
                Me("urlloaddati") = value
            End Set
        End Property

        ' Cash desk, e-invoicing, pagoPA and Satispay stand-ins, receipt mail
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/ade/")>
        Public Property urlade() As String
            Get
                Return CType(Me("urlade"), String)
            End Get
            Set(value As String)
                Me("urlade") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/freeinvoice/")>
        Public Property urlfreeinvoice() As String
            Get
                Return CType(Me("urlfreeinvoice"), String)
            End Get
            Set(value As String)
                Me("urlfreeinvoice") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/fatturapertutti/")>
        Public Property urlfatturapertutti() As String
            Get
                Return CType(Me("urlfatturapertutti"), String)
            End Get
            Set(value As String)
                Me("urlfatturapertutti") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/pagopasso/")>
        Public Property urlpagopasso() As String
            Get
                Return CType(Me("urlpagopasso"), String)
            End Get
            Set(value As String)
                Me("urlpagopasso") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/pagopa/")>
        Public Property urlpagopa() As String
            Get
                Return CType(Me("urlpagopa"), String)
            End Get
            Set(value As String)
                Me("urlpagopa") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/satispay/")>
        Public Property urlsatispay() As String
            Get
                Return CType(Me("urlsatispay"), String)
            End Get
            Set(value As String)
                Me("urlsatispay") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public Property smtpcassa() As String
            Get
                Return CType(Me("smtpcassa"), String)
            End Get
            Set(value As String)
                Me("smtpcassa") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2525")>
        Public Property smtpcassaporta() As String
            Get
                Return CType(Me("smtpcassaporta"), String)
            End Get
            Set(value As String)
                Me("smtpcassaporta") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("documenticommerciali@garbeto.local")>
        Public Property smtpcassautente() As String
            Get
                Return CType(Me("smtpcassautente"), String)
            End Get
            Set(value As String)
                Me("smtpcassautente") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("garbeto")>
        Public Property smtpcassapassword() As String
            Get
                Return CType(Me("smtpcassapassword"), String)
            End Get
            Set(value As String)
                Me("smtpcassapassword") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("garbeto")>
        Public Property pagopaclientid() As String
            Get
                Return CType(Me("pagopaclientid"), String)
            End Get
            Set(value As String)
                Me("pagopaclientid") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("garbeto")>
        Public Property pagopaclientsecret() As String
            Get
                Return CType(Me("pagopaclientsecret"), String)
            End Get
            Set(value As String)
                Me("pagopaclientsecret") = value
            End Set
        End Property


        ' Ministry web services (PrenotaPatenteWS) and portal pages
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/ministero/")>
        Public Property urlministero() As String
            Get
                Return CType(Me("urlministero"), String)
            End Get
            Set(value As String)
                Me("urlministero") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/licenze/")>
        Public Property urllicenze() As String
            Get
                Return CType(Me("urllicenze"), String)
            End Get
            Set(value As String)
                Me("urllicenze") = value
            End Set
        End Property

        ' Postal service of the reminder letters (creascadenze)
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8765/lettere/")>
        Public Property urllettere() As String
            Get
                Return CType(Me("urllettere"), String)
            End Get
            Set(value As String)
                Me("urllettere") = value
            End Set
        End Property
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
