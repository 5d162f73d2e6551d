Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property haku60type() As Double
            Get
                Return CType(Me("haku60type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("haku60type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("15")> _
        Public Property haku100type() As Double
            Get
                Return CType(Me("haku100type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("haku100type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("12")> _
        Public Property kei20type() As Double
            Get
                Return CType(Me("kei20type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("kei20type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("24")> _
        Public Property kei40type() As Double
            Get
                Return CType(Me("kei40type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("kei40type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("48")> _
        Public Property kei110type() As Double
            Get
                Return CType(Me("kei110type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("kei110type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property sonota1() As Double
            Get
                Return CType(Me("sonota1"), Double)
            End Get
            Set(ByVal value As Double)
                Me("sonota1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property sonota1type() As Double
            Get
                Return CType(Me("sonota1type"), Double)
            End Get
            Set(ByVal value As Double)
                Me("sonota1type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.lighting-vendor.example/")> _
        Public Property HomePage() As String
            Get
                Return CType(Me("HomePage"), String)
            End Get
            Set(ByVal value As String)
                Me("HomePage") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.keikoutou.My.MySettings
            Get
                Return Global.keikoutou.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
