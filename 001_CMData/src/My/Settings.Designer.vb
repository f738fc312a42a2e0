Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting1() As Boolean
            Get
                Return CType(Me("Setting1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting2() As Boolean
            Get
                Return CType(Me("Setting2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting3() As Boolean
            Get
                Return CType(Me("Setting3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting4() As Boolean
            Get
                Return CType(Me("Setting4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting5() As Boolean
            Get
                Return CType(Me("Setting5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Setting6() As String
            Get
                Return CType(Me("Setting6"), String)
            End Get
            Set(ByVal value As String)
                Me("Setting6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting7() As Integer
            Get
                Return CType(Me("Setting7"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting8() As Integer
            Get
                Return CType(Me("Setting8"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting9() As Integer
            Get
                Return CType(Me("Setting9"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Setting10() As Integer
            Get
                Return CType(Me("Setting10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting11() As Integer
            Get
                Return CType(Me("Setting11"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property Setting12() As Integer
            Get
                Return CType(Me("Setting12"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting13() As Boolean
            Get
                Return CType(Me("Setting13"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show1() As Integer
            Get
                Return CType(Me("ach_show1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show2() As Integer
            Get
                Return CType(Me("ach_show2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show3() As Integer
            Get
                Return CType(Me("ach_show3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show4() As Integer
            Get
                Return CType(Me("ach_show4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show5() As Integer
            Get
                Return CType(Me("ach_show5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show6() As Integer
            Get
                Return CType(Me("ach_show6"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show7() As Integer
            Get
                Return CType(Me("ach_show7"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show8() As Integer
            Get
                Return CType(Me("ach_show8"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show9() As Integer
            Get
                Return CType(Me("ach_show9"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show10() As Integer
            Get
                Return CType(Me("ach_show10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show11() As Integer
            Get
                Return CType(Me("ach_show11"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show12() As Integer
            Get
                Return CType(Me("ach_show12"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show13() As Integer
            Get
                Return CType(Me("ach_show13"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show14() As Integer
            Get
                Return CType(Me("ach_show14"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show15() As Integer
            Get
                Return CType(Me("ach_show15"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show16() As Integer
            Get
                Return CType(Me("ach_show16"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show17() As Integer
            Get
                Return CType(Me("ach_show17"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show18() As Integer
            Get
                Return CType(Me("ach_show18"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show19() As Integer
            Get
                Return CType(Me("ach_show19"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ach_show20() As Integer
            Get
                Return CType(Me("ach_show20"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ach_show20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AuthCode() As String
            Get
                Return CType(Me("AuthCode"), String)
            End Get
            Set(ByVal value As String)
                Me("AuthCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property IPAddress() As String
            Get
                Return CType(Me("IPAddress"), String)
            End Get
            Set(ByVal value As String)
                Me("IPAddress") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.CMData.My.MySettings
            Get
                Return Global.CMData.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
