Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("待つ500")> _
        Public Property b1() As String
            Get
                Return CType(Me("b1"), String)
            End Get
            Set(ByVal value As String)
                Me("b1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("情報")> _
        Public Property b2() As String
            Get
                Return CType(Me("b2"), String)
            End Get
            Set(ByVal value As String)
                Me("b2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ビープ")> _
        Public Property b3() As String
            Get
                Return CType(Me("b3"), String)
            End Get
            Set(ByVal value As String)
                Me("b3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property xp() As Boolean
            Get
                Return CType(Me("xp"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("xp") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Win_Sound.My.MySettings
            Get
                Return Global.Win_Sound.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
