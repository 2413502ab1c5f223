Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox1() As String
            Get
                Return CType(Me("ComboBox1"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox2() As String
            Get
                Return CType(Me("ComboBox2"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox3() As String
            Get
                Return CType(Me("ComboBox3"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox4() As String
            Get
                Return CType(Me("ComboBox4"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox5() As String
            Get
                Return CType(Me("ComboBox5"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox6() As String
            Get
                Return CType(Me("ComboBox6"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox7() As String
            Get
                Return CType(Me("ComboBox7"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox8() As String
            Get
                Return CType(Me("ComboBox8"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox9() As String
            Get
                Return CType(Me("ComboBox9"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox10() As String
            Get
                Return CType(Me("ComboBox10"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox11() As String
            Get
                Return CType(Me("ComboBox11"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox12() As String
            Get
                Return CType(Me("ComboBox12"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ComboBox14() As String
            Get
                Return CType(Me("ComboBox14"), String)
            End Get
            Set(ByVal value As String)
                Me("ComboBox14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox1() As String
            Get
                Return CType(Me("TextBox1"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox3() As String
            Get
                Return CType(Me("TextBox3"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox4() As String
            Get
                Return CType(Me("TextBox4"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox5() As String
            Get
                Return CType(Me("TextBox5"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox6() As String
            Get
                Return CType(Me("TextBox6"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox7() As String
            Get
                Return CType(Me("TextBox7"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox8() As String
            Get
                Return CType(Me("TextBox8"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox9() As String
            Get
                Return CType(Me("TextBox9"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox10() As String
            Get
                Return CType(Me("TextBox10"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox11() As String
            Get
                Return CType(Me("TextBox11"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox12() As String
            Get
                Return CType(Me("TextBox12"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox13() As String
            Get
                Return CType(Me("TextBox13"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox14() As String
            Get
                Return CType(Me("TextBox14"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextBox15() As String
            Get
                Return CType(Me("TextBox15"), String)
            End Get
            Set(ByVal value As String)
                Me("TextBox15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MaskedTextBox1() As String
            Get
                Return CType(Me("MaskedTextBox1"), String)
            End Get
            Set(ByVal value As String)
                Me("MaskedTextBox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MaskedTextBox2() As String
            Get
                Return CType(Me("MaskedTextBox2"), String)
            End Get
            Set(ByVal value As String)
                Me("MaskedTextBox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MaskedTextBox3() As String
            Get
                Return CType(Me("MaskedTextBox3"), String)
            End Get
            Set(ByVal value As String)
                Me("MaskedTextBox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckBox1() As Boolean
            Get
                Return CType(Me("CheckBox1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckBox2() As Boolean
            Get
                Return CType(Me("CheckBox2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckBox3() As Boolean
            Get
                Return CType(Me("CheckBox3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBox3") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.CCcam_HilfsTool.My.MySettings
            Get
                Return Global.CCcam_HilfsTool.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
