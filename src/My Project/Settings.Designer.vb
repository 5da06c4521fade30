Namespace My

    'The sight-words window's saved level (Grade), card index (Word) and user name (Name).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Grade() As Integer
            Get
                Return CType(Me("Grade"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Grade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Word() As Integer
            Get
                Return CType(Me("Word"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Word") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Name() As String
            Get
                Return CType(Me("Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Name") = value
            End Set
        End Property
    End Class

    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.RALTANEX.My.MySettings
            Get
                Return Global.RALTANEX.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
