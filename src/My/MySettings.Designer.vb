Option Strict On
Option Explicit On


Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdm6() As String
            Get
                Return CType(Me("rdm6"), String)
            End Get
            Set(ByVal value As String)
                Me("rdm6") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdm7() As String
            Get
                Return CType(Me("rdm7"), String)
            End Get
            Set(ByVal value As String)
                Me("rdm7") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdm8() As String
            Get
                Return CType(Me("rdm8"), String)
            End Get
            Set(ByVal value As String)
                Me("rdm8") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl1() As String
            Get
                Return CType(Me("rdmpl1"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl1") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl2() As String
            Get
                Return CType(Me("rdmpl2"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl2") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl3() As String
            Get
                Return CType(Me("rdmpl3"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl3") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl4() As String
            Get
                Return CType(Me("rdmpl4"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl4") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl5() As String
            Get
                Return CType(Me("rdmpl5"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl5") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl6() As String
            Get
                Return CType(Me("rdmpl6"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl6") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl7() As String
            Get
                Return CType(Me("rdmpl7"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl7") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rdmpl8() As String
            Get
                Return CType(Me("rdmpl8"), String)
            End Get
            Set(ByVal value As String)
                Me("rdmpl8") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cmainMediaTxt() As String
            Get
                Return CType(Me("cmainMediaTxt"), String)
            End Get
            Set(ByVal value As String)
                Me("cmainMediaTxt") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel1() As String
            Get
                Return CType(Me("soundsel1"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel1") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel2() As String
            Get
                Return CType(Me("soundsel2"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel2") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel3() As String
            Get
                Return CType(Me("soundsel3"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel3") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel4() As String
            Get
                Return CType(Me("soundsel4"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel4") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel5() As String
            Get
                Return CType(Me("soundsel5"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel5") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel6() As String
            Get
                Return CType(Me("soundsel6"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel6") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel7() As String
            Get
                Return CType(Me("soundsel7"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel7") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel8() As String
            Get
                Return CType(Me("soundsel8"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel8") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel9() As String
            Get
                Return CType(Me("soundsel9"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel9") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel10() As String
            Get
                Return CType(Me("soundsel10"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel10") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel11() As String
            Get
                Return CType(Me("soundsel11"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel11") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel12() As String
            Get
                Return CType(Me("soundsel12"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel12") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel13() As String
            Get
                Return CType(Me("soundsel13"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel13") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel14() As String
            Get
                Return CType(Me("soundsel14"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel14") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel15() As String
            Get
                Return CType(Me("soundsel15"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel15") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel16() As String
            Get
                Return CType(Me("soundsel16"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel16") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel17() As String
            Get
                Return CType(Me("soundsel17"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel17") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel18() As String
            Get
                Return CType(Me("soundsel18"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel18") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel19() As String
            Get
                Return CType(Me("soundsel19"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel19") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel20() As String
            Get
                Return CType(Me("soundsel20"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel20") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel21() As String
            Get
                Return CType(Me("soundsel21"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel21") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel22() As String
            Get
                Return CType(Me("soundsel22"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel22") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel23() As String
            Get
                Return CType(Me("soundsel23"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel23") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel24() As String
            Get
                Return CType(Me("soundsel24"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel24") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel25() As String
            Get
                Return CType(Me("soundsel25"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel25") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel26() As String
            Get
                Return CType(Me("soundsel26"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel26") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel27() As String
            Get
                Return CType(Me("soundsel27"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel27") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel28() As String
            Get
                Return CType(Me("soundsel28"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel28") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel29() As String
            Get
                Return CType(Me("soundsel29"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel29") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel30() As String
            Get
                Return CType(Me("soundsel30"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel30") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel31() As String
            Get
                Return CType(Me("soundsel31"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel31") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel32() As String
            Get
                Return CType(Me("soundsel32"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel32") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel33() As String
            Get
                Return CType(Me("soundsel33"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel33") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel34() As String
            Get
                Return CType(Me("soundsel34"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel34") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel35() As String
            Get
                Return CType(Me("soundsel35"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel35") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel36() As String
            Get
                Return CType(Me("soundsel36"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel36") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel37() As String
            Get
                Return CType(Me("soundsel37"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel37") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel38() As String
            Get
                Return CType(Me("soundsel38"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel38") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel39() As String
            Get
                Return CType(Me("soundsel39"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel39") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel40() As String
            Get
                Return CType(Me("soundsel40"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel40") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel41() As String
            Get
                Return CType(Me("soundsel41"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel41") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel42() As String
            Get
                Return CType(Me("soundsel42"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel42") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel43() As String
            Get
                Return CType(Me("soundsel43"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel43") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel44() As String
            Get
                Return CType(Me("soundsel44"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel44") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel45() As String
            Get
                Return CType(Me("soundsel45"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel45") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel46() As String
            Get
                Return CType(Me("soundsel46"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel46") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel47() As String
            Get
                Return CType(Me("soundsel47"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel47") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel48() As String
            Get
                Return CType(Me("soundsel48"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel48") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel49() As String
            Get
                Return CType(Me("soundsel49"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel49") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel50() As String
            Get
                Return CType(Me("soundsel50"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel50") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel51() As String
            Get
                Return CType(Me("soundsel51"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel51") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel52() As String
            Get
                Return CType(Me("soundsel52"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel52") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel53() As String
            Get
                Return CType(Me("soundsel53"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel53") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel54() As String
            Get
                Return CType(Me("soundsel54"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel54") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel55() As String
            Get
                Return CType(Me("soundsel55"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel55") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel56() As String
            Get
                Return CType(Me("soundsel56"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel56") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel57() As String
            Get
                Return CType(Me("soundsel57"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel57") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel58() As String
            Get
                Return CType(Me("soundsel58"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel58") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel59() As String
            Get
                Return CType(Me("soundsel59"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel59") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel60() As String
            Get
                Return CType(Me("soundsel60"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel60") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel61() As String
            Get
                Return CType(Me("soundsel61"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel61") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel62() As String
            Get
                Return CType(Me("soundsel62"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel62") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel63() As String
            Get
                Return CType(Me("soundsel63"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel63") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel64() As String
            Get
                Return CType(Me("soundsel64"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel64") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel65() As String
            Get
                Return CType(Me("soundsel65"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel65") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel66() As String
            Get
                Return CType(Me("soundsel66"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel66") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel67() As String
            Get
                Return CType(Me("soundsel67"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel67") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel68() As String
            Get
                Return CType(Me("soundsel68"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel68") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel69() As String
            Get
                Return CType(Me("soundsel69"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel69") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel70() As String
            Get
                Return CType(Me("soundsel70"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel70") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
        Global.System.Configuration.UserScopedSettingAttribute(), _
        Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel71() As String
            Get
                Return CType(Me("soundsel71"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel71") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel72() As String
            Get
                Return CType(Me("soundsel72"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel72") = value
            End Set
        End Property

        <Global.System.Configuration.DefaultSettingValueAttribute(""), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property soundsel73() As String
            Get
                Return CType(Me("soundsel73"), String)
            End Get
            Set(ByVal value As String)
                Me("soundsel73") = value
            End Set
        End Property
    End Class
End Namespace
