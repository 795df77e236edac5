Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont1() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont1"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont2() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont3() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont4() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont4"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont5() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont5"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont6() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont6"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont7() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont7"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont8() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont8"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont9() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont9"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont10() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont10"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont11() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont11"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont12() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont12"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont13() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont13"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont14() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont14"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont15() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont15"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont16() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont16"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont17() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont17"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont18() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont18"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont19() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont19"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont20() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont20"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont21() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont21"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont22() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont22"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont23() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont23"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont24() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont24"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont25() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont25"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSfont26() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlnamSfont26"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlnamSfont26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor1() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor3() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor4() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor5() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor6() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor7() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor8() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor9() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor9"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor10() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor10"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor11() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor11"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor12() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor12"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor13() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor13"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor14() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor14"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor15() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor15"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor16() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor16"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor17() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor17"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor18() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor18"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor19() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor19"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor20() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor20"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor21() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor21"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor22() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor22"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor23() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor23"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor24() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor24"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor25() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor25"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSColor26() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSColor26"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSColor26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor1() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor3() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor4() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor5() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor6() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor7() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor8() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor9() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor9"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor10() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor10"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor11() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor11"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor12() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor12"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor13() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor13"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor14() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor14"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor15() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor15"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor16() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor16"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor17() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor17"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor18() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor18"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor19() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor19"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor20() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor20"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor21() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor21"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor22() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor22"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor23() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor23"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor24() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor24"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor25() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor25"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlnamSBgColor26() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlnamSBgColor26"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlnamSBgColor26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP9() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP9"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP10() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP10"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP11() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP11"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP12() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP12"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP13() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP13"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP14() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP14"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP15() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP15"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP16() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP16"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC2P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC2P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P4") = value
            End Set
        End Property
    End Class
End Namespace
