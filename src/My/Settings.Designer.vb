Namespace My

    ''' <summary>
    ''' The program's settings, kept between runs (user scope): the choices made in Form2.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Language() As Integer
            Get
                Return CType(Me("Language"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property DateFormat() As Integer
            Get
                Return CType(Me("DateFormat"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DateFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property TimeFormat() As Integer
            Get
                Return CType(Me("TimeFormat"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TimeFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property WHO() As Boolean
            Get
                Return CType(Me("WHO"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WHO") = value
            End Set
        End Property

        ' The file of readings the monitor stand-in (stubs/Hid.vb) holds; relative to the program's folder.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("monitor.txt")>
        Public Property MonitorFile() As String
            Get
                Return CType(Me("MonitorFile"), String)
            End Get
            Set(ByVal value As String)
                Me("MonitorFile") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.galdavio.My.MySettings
            Get
                Return Global.galdavio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
