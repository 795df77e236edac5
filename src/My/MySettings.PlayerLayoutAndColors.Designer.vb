Option Strict On
Option Explicit On


Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev4b() As String
            Get
                Return CType(Me("IndexSaverPrev4b"),String)
            End Get
            Set
                Me("IndexSaverPrev4b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev5b() As String
            Get
                Return CType(Me("IndexSaverPrev5b"),String)
            End Get
            Set
                Me("IndexSaverPrev5b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev6b() As String
            Get
                Return CType(Me("IndexSaverPrev6b"),String)
            End Get
            Set
                Me("IndexSaverPrev6b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev7b() As String
            Get
                Return CType(Me("IndexSaverPrev7b"),String)
            End Get
            Set
                Me("IndexSaverPrev7b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev8b() As String
            Get
                Return CType(Me("IndexSaverPrev8b"),String)
            End Get
            Set
                Me("IndexSaverPrev8b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver1b() As String
            Get
                Return CType(Me("PicsearchSaver1b"),String)
            End Get
            Set
                Me("PicsearchSaver1b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver2b() As String
            Get
                Return CType(Me("PicsearchSaver2b"),String)
            End Get
            Set
                Me("PicsearchSaver2b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver3b() As String
            Get
                Return CType(Me("PicsearchSaver3b"),String)
            End Get
            Set
                Me("PicsearchSaver3b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver4b() As String
            Get
                Return CType(Me("PicsearchSaver4b"),String)
            End Get
            Set
                Me("PicsearchSaver4b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver5b() As String
            Get
                Return CType(Me("PicsearchSaver5b"),String)
            End Get
            Set
                Me("PicsearchSaver5b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver6b() As String
            Get
                Return CType(Me("PicsearchSaver6b"),String)
            End Get
            Set
                Me("PicsearchSaver6b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver7b() As String
            Get
                Return CType(Me("PicsearchSaver7b"),String)
            End Get
            Set
                Me("PicsearchSaver7b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver8b() As String
            Get
                Return CType(Me("PicsearchSaver8b"),String)
            End Get
            Set
                Me("PicsearchSaver8b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev1b() As String
            Get
                Return CType(Me("PicSaverPrev1b"),String)
            End Get
            Set
                Me("PicSaverPrev1b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev2b() As String
            Get
                Return CType(Me("PicSaverPrev2b"),String)
            End Get
            Set
                Me("PicSaverPrev2b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev3b() As String
            Get
                Return CType(Me("PicSaverPrev3b"),String)
            End Get
            Set
                Me("PicSaverPrev3b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev4b() As String
            Get
                Return CType(Me("PicSaverPrev4b"),String)
            End Get
            Set
                Me("PicSaverPrev4b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev5b() As String
            Get
                Return CType(Me("PicSaverPrev5b"),String)
            End Get
            Set
                Me("PicSaverPrev5b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev6b() As String
            Get
                Return CType(Me("PicSaverPrev6b"),String)
            End Get
            Set
                Me("PicSaverPrev6b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev7b() As String
            Get
                Return CType(Me("PicSaverPrev7b"),String)
            End Get
            Set
                Me("PicSaverPrev7b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev8b() As String
            Get
                Return CType(Me("PicSaverPrev8b"),String)
            End Get
            Set
                Me("PicSaverPrev8b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConfPlayView() As String
            Get
                Return CType(Me("ConfPlayView"),String)
            End Get
            Set
                Me("ConfPlayView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConfPlayView2() As String
            Get
                Return CType(Me("ConfPlayView2"),String)
            End Get
            Set
                Me("ConfPlayView2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConfPlayView3() As String
            Get
                Return CType(Me("ConfPlayView3"),String)
            End Get
            Set
                Me("ConfPlayView3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CemailSaver() As String
            Get
                Return CType(Me("CemailSaver"),String)
            End Get
            Set
                Me("CemailSaver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CpassWsaver() As String
            Get
                Return CType(Me("CpassWsaver"),String)
            End Get
            Set
                Me("CpassWsaver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CsmtpSaver() As String
            Get
                Return CType(Me("CsmtpSaver"),String)
            End Get
            Set
                Me("CsmtpSaver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CportSaver() As String
            Get
                Return CType(Me("CportSaver"),String)
            End Get
            Set
                Me("CportSaver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fadeTimeCap() As String
            Get
                Return CType(Me("fadeTimeCap"),String)
            End Get
            Set
                Me("fadeTimeCap") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CamCapture9() As String
            Get
                Return CType(Me("CamCapture9"),String)
            End Get
            Set
                Me("CamCapture9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CamCapture10() As String
            Get
                Return CType(Me("CamCapture10"),String)
            End Get
            Set
                Me("CamCapture10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CamCapture11() As String
            Get
                Return CType(Me("CamCapture11"),String)
            End Get
            Set
                Me("CamCapture11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CamCapture12() As String
            Get
                Return CType(Me("CamCapture12"),String)
            End Get
            Set
                Me("CamCapture12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CamCapture13() As String
            Get
                Return CType(Me("CamCapture13"),String)
            End Get
            Set
                Me("CamCapture13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav2() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav3() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav4() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav5() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav6() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav7() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocXSav8() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocXSav8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocXSav8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav2() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav3() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav4() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav5() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav6() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav7() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayerLocYSav8() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayerLocYSav8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayerLocYSav8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Active")>  _
        Public Property ViewRPlayer1() As String
            Get
                Return CType(Me("ViewRPlayer1"),String)
            End Get
            Set
                Me("ViewRPlayer1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer2() As String
            Get
                Return CType(Me("ViewRPlayer2"),String)
            End Get
            Set
                Me("ViewRPlayer2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer3() As String
            Get
                Return CType(Me("ViewRPlayer3"),String)
            End Get
            Set
                Me("ViewRPlayer3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer4() As String
            Get
                Return CType(Me("ViewRPlayer4"),String)
            End Get
            Set
                Me("ViewRPlayer4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer5() As String
            Get
                Return CType(Me("ViewRPlayer5"),String)
            End Get
            Set
                Me("ViewRPlayer5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer6() As String
            Get
                Return CType(Me("ViewRPlayer6"),String)
            End Get
            Set
                Me("ViewRPlayer6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer7() As String
            Get
                Return CType(Me("ViewRPlayer7"),String)
            End Get
            Set
                Me("ViewRPlayer7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViewRPlayer8() As String
            Get
                Return CType(Me("ViewRPlayer8"),String)
            End Get
            Set
                Me("ViewRPlayer8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor1() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor3() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor4() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor5() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor6() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor7() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbColor8() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayerGbColor8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayerGbColor8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont1() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont1"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont2() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont3() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont4() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont4"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont5() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont5"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont6() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont6"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont7() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont7"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayerGbfont8() As Global.System.Drawing.Font
            Get
                Return CType(Me("PlayerGbfont8"),Global.System.Drawing.Font)
            End Get
            Set
                Me("PlayerGbfont8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MainBackGPic() As String
            Get
                Return CType(Me("MainBackGPic"),String)
            End Get
            Set
                Me("MainBackGPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MainNavPage() As String
            Get
                Return CType(Me("MainNavPage"),String)
            End Get
            Set
                Me("MainNavPage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ScreenMainPic() As String
            Get
                Return CType(Me("ScreenMainPic"),String)
            End Get
            Set
                Me("ScreenMainPic") = value
            End Set
        End Property
    End Class
End Namespace
