Namespace My

    ''' <summary>
    ''' the user's settings of the settings dialog, saved to the user's config file.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StopStart() As Decimal
            Get
                Return CType(Me("StopStart"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("StopStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StopEnd() As Decimal
            Get
                Return CType(Me("StopEnd"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("StopEnd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SoundFilePath() As String
            Get
                Return CType(Me("SoundFilePath"), String)
            End Get
            Set(ByVal value As String)
                Me("SoundFilePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EnableAcumlate() As Boolean
            Get
                Return CType(Me("EnableAcumlate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EnableAcumlate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UsePresetSound() As Boolean
            Get
                Return CType(Me("UsePresetSound"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UsePresetSound") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UseSoundFile() As Boolean
            Get
                Return CType(Me("UseSoundFile"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseSoundFile") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Jp.Co.Beltetec.Cuckoo.My.MySettings
            Get
                Return Global.Jp.Co.Beltetec.Cuckoo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
