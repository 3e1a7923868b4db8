Namespace My

    'The settings the program reads and writes: slot1 to slot10 hold each slot's lit flag (1 or 0)
    'for one rebuild, and sound is True until the mute box is ticked. Nothing saves them, so every
    'start begins from these defaults, in step with the unticked mute box.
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
        Public Property slot1() As Integer
            Get
                Return CType(Me("slot1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot2() As Integer
            Get
                Return CType(Me("slot2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot3() As Integer
            Get
                Return CType(Me("slot3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot4() As Integer
            Get
                Return CType(Me("slot4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot5() As Integer
            Get
                Return CType(Me("slot5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot6() As Integer
            Get
                Return CType(Me("slot6"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot7() As Integer
            Get
                Return CType(Me("slot7"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot8() As Integer
            Get
                Return CType(Me("slot8"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot9() As Integer
            Get
                Return CType(Me("slot9"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property slot10() As Integer
            Get
                Return CType(Me("slot10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("slot10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property sound() As Boolean
            Get
                Return CType(Me("sound"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("sound") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Light_Board_Genie.My.MySettings
            Get
                Return Global.Light_Board_Genie.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
