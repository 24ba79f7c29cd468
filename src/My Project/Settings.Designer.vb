Namespace My

    'User settings: the label font chosen for each language (Form1.MenusAndMouseUp.vb saves
    'them, Form1_Load and the tick read them back).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Tahoma, 12pt, style=Bold")> _
        Public Property FAUserFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("FAUserFont"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("FAUserFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Tahoma, 12pt, style=Bold")> _
        Public Property ENUserFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("ENUserFont"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("ENUserFont") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ZoroastrianCalendar.My.MySettings
            Get
                Return Global.ZoroastrianCalendar.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
