Namespace My
    ''' <summary>The main window's user settings (InitValue), kept between runs.</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("HGM4020T")>
        Public Property ModName() As String
            Get
                Return CType(Me("ModName"), String)
            End Get
            Set(value As String)
                Me("ModName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Languange() As String
            Get
                Return CType(Me("Languange"), String)
            End Get
            Set(value As String)
                Me("Languange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("COM1")>
        Public Property COM() As String
            Get
                Return CType(Me("COM"), String)
            End Get
            Set(value As String)
                Me("COM") = value
            End Set
        End Property

        ''' <summary>Address of the Modbus TCP module OpenCom connects to (port 502); FormMain.exe.config may set another.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public ReadOnly Property TCPIP() As String
            Get
                Return CType(Me("TCPIP"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Technician1() As String
            Get
                Return CType(Me("Technician1"), String)
            End Get
            Set(value As String)
                Me("Technician1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Technician2() As String
            Get
                Return CType(Me("Technician2"), String)
            End Get
            Set(value As String)
                Me("Technician2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Engineer() As String
            Get
                Return CType(Me("Engineer"), String)
            End Get
            Set(value As String)
                Me("Engineer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Update() As String
            Get
                Return CType(Me("Update"), String)
            End Get
            Set(value As String)
                Me("Update") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.FormMain.My.MySettings
            Get
                Return Global.FormMain.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
