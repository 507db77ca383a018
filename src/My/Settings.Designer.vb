Namespace My

    ' The user-scoped settings that the forms read and write; My.Settings.Save keeps them from one
    ' run to the next.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property theme() As String
            Get
                Return CType(Me("theme"), String)
            End Get
            Set(ByVal value As String)
                Me("theme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach1() As String
            Get
                Return CType(Me("ach1"), String)
            End Get
            Set(ByVal value As String)
                Me("ach1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach2() As String
            Get
                Return CType(Me("ach2"), String)
            End Get
            Set(ByVal value As String)
                Me("ach2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach3() As String
            Get
                Return CType(Me("ach3"), String)
            End Get
            Set(ByVal value As String)
                Me("ach3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach4() As String
            Get
                Return CType(Me("ach4"), String)
            End Get
            Set(ByVal value As String)
                Me("ach4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach5() As String
            Get
                Return CType(Me("ach5"), String)
            End Get
            Set(ByVal value As String)
                Me("ach5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ach6() As String
            Get
                Return CType(Me("ach6"), String)
            End Get
            Set(ByVal value As String)
                Me("ach6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Records() As String
            Get
                Return CType(Me("Records"), String)
            End Get
            Set(ByVal value As String)
                Me("Records") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.FasterTyper.My.MySettings
            Get
                Return Global.FasterTyper.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
