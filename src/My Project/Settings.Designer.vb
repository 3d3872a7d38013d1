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
         Global.System.Configuration.DefaultSettingValueAttribute("200")>
        Public Property TimerCiclo() As String
            Get
                Return CType(Me("TimerCiclo"), String)
            End Get
            Set(value As String)
                Me("TimerCiclo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1024")>
        Public Property DataIni() As String
            Get
                Return CType(Me("DataIni"), String)
            End Get
            Set(value As String)
                Me("DataIni") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127")>
        Public Property Ip_Addr_1() As String
            Get
                Return CType(Me("Ip_Addr_1"), String)
            End Get
            Set(value As String)
                Me("Ip_Addr_1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Ip_Addr_2() As String
            Get
                Return CType(Me("Ip_Addr_2"), String)
            End Get
            Set(value As String)
                Me("Ip_Addr_2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Ip_Addr_3() As String
            Get
                Return CType(Me("Ip_Addr_3"), String)
            End Get
            Set(value As String)
                Me("Ip_Addr_3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property Ip_Addr_4() As String
            Get
                Return CType(Me("Ip_Addr_4"), String)
            End Get
            Set(value As String)
                Me("Ip_Addr_4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("80")>
        Public Property Port() As String
            Get
                Return CType(Me("Port"), String)
            End Get
            Set(value As String)
                Me("Port") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("00d040001E9")>
        Public Property Input() As String
            Get
                Return CType(Me("Input"), String)
            End Get
            Set(value As String)
                Me("Input") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Name() As String
            Get
                Return CType(Me("Name"), String)
            End Get
            Set(value As String)
                Me("Name") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ProvaSocket.My.MySettings
            Get
                Return Global.ProvaSocket.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
