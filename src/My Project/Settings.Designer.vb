Namespace My

    ''' <summary>
    ''' The user settings that the designer code binds to; user-scoped, so a change lasts to the next start.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property sel900() As Boolean
            Get
                Return CType(Me("sel900"), Boolean)
            End Get
            Set(value As Boolean)
                Me("sel900") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property sel2400() As Boolean
            Get
                Return CType(Me("sel2400"), Boolean)
            End Get
            Set(value As Boolean)
                Me("sel2400") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2457")>
        Public Property PCsystemID() As Decimal
            Get
                Return CType(Me("PCsystemID"), Decimal)
            End Get
            Set(value As Decimal)
                Me("PCsystemID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property DMXch1() As Decimal
            Get
                Return CType(Me("DMXch1"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2")>
        Public Property DMXch2() As Decimal
            Get
                Return CType(Me("DMXch2"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3")>
        Public Property DMXch3() As Decimal
            Get
                Return CType(Me("DMXch3"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("4")>
        Public Property DMXch4() As Decimal
            Get
                Return CType(Me("DMXch4"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property DMXch5() As Decimal
            Get
                Return CType(Me("DMXch5"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("6")>
        Public Property DMXch6() As Decimal
            Get
                Return CType(Me("DMXch6"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("7")>
        Public Property DMXch7() As Decimal
            Get
                Return CType(Me("DMXch7"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("8")>
        Public Property DMXch8() As Decimal
            Get
                Return CType(Me("DMXch8"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("9")>
        Public Property DMXch9() As Decimal
            Get
                Return CType(Me("DMXch9"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property DMXch10() As Decimal
            Get
                Return CType(Me("DMXch10"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("11")>
        Public Property DMXch11() As Decimal
            Get
                Return CType(Me("DMXch11"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("12")>
        Public Property DMXch12() As Decimal
            Get
                Return CType(Me("DMXch12"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("13")>
        Public Property DMXch13() As Decimal
            Get
                Return CType(Me("DMXch13"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("14")>
        Public Property DMXch14() As Decimal
            Get
                Return CType(Me("DMXch14"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("15")>
        Public Property DMXch15() As Decimal
            Get
                Return CType(Me("DMXch15"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("16")>
        Public Property DMXch16() As Decimal
            Get
                Return CType(Me("DMXch16"), Decimal)
            End Get
            Set(value As Decimal)
                Me("DMXch16") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.TorreZo.My.MySettings
            Get
                Return Global.TorreZo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
