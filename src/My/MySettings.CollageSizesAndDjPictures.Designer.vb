Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS1() As Integer
            Get
                Return CType(Me("AutTimS1"),Integer)
            End Get
            Set
                Me("AutTimS1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS2() As Integer
            Get
                Return CType(Me("AutTimS2"),Integer)
            End Get
            Set
                Me("AutTimS2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS3() As Integer
            Get
                Return CType(Me("AutTimS3"),Integer)
            End Get
            Set
                Me("AutTimS3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS4() As Integer
            Get
                Return CType(Me("AutTimS4"),Integer)
            End Get
            Set
                Me("AutTimS4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS5() As Integer
            Get
                Return CType(Me("AutTimS5"),Integer)
            End Get
            Set
                Me("AutTimS5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS6() As Integer
            Get
                Return CType(Me("AutTimS6"),Integer)
            End Get
            Set
                Me("AutTimS6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS7() As Integer
            Get
                Return CType(Me("AutTimS7"),Integer)
            End Get
            Set
                Me("AutTimS7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutTimS8() As Integer
            Get
                Return CType(Me("AutTimS8"),Integer)
            End Get
            Set
                Me("AutTimS8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText1() As String
            Get
                Return CType(Me("BmovText1"),String)
            End Get
            Set
                Me("BmovText1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText2() As String
            Get
                Return CType(Me("BmovText2"),String)
            End Get
            Set
                Me("BmovText2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText3() As String
            Get
                Return CType(Me("BmovText3"),String)
            End Get
            Set
                Me("BmovText3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText4() As String
            Get
                Return CType(Me("BmovText4"),String)
            End Get
            Set
                Me("BmovText4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText5() As String
            Get
                Return CType(Me("BmovText5"),String)
            End Get
            Set
                Me("BmovText5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText6() As String
            Get
                Return CType(Me("BmovText6"),String)
            End Get
            Set
                Me("BmovText6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText7() As String
            Get
                Return CType(Me("BmovText7"),String)
            End Get
            Set
                Me("BmovText7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BmovText8() As String
            Get
                Return CType(Me("BmovText8"),String)
            End Get
            Set
                Me("BmovText8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor1() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor3() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor4() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor5() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor6() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor7() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextBkColor8() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextBkColor8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextBkColor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor1() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor3() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor4() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor5() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor6() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor7() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtextColor8() As Global.System.Drawing.Color
            Get
                Return CType(Me("BtextColor8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BtextColor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont1() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont1"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont2() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont3() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont4() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont4"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont5() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont5"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont6() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont6"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont7() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont7"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTextFont8() As Global.System.Drawing.Font
            Get
                Return CType(Me("BTextFont8"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BTextFont8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property chordsmnPIC() As String
            Get
                Return CType(Me("chordsmnPIC"),String)
            End Get
            Set
                Me("chordsmnPIC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC10SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC10SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC2SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC2SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC2SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC3SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC3SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC4SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC4SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC5SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC5SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC6SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC6SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC7SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC7SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC8SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC8SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9SP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageC9SP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageC9SP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T1() As String
            Get
                Return CType(Me("CollageTxtC10T1"),String)
            End Get
            Set
                Me("CollageTxtC10T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T2() As String
            Get
                Return CType(Me("CollageTxtC10T2"),String)
            End Get
            Set
                Me("CollageTxtC10T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T3() As String
            Get
                Return CType(Me("CollageTxtC10T3"),String)
            End Get
            Set
                Me("CollageTxtC10T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T4() As String
            Get
                Return CType(Me("CollageTxtC10T4"),String)
            End Get
            Set
                Me("CollageTxtC10T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T5() As String
            Get
                Return CType(Me("CollageTxtC10T5"),String)
            End Get
            Set
                Me("CollageTxtC10T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T6() As String
            Get
                Return CType(Me("CollageTxtC10T6"),String)
            End Get
            Set
                Me("CollageTxtC10T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T7() As String
            Get
                Return CType(Me("CollageTxtC10T7"),String)
            End Get
            Set
                Me("CollageTxtC10T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC10T8() As String
            Get
                Return CType(Me("CollageTxtC10T8"),String)
            End Get
            Set
                Me("CollageTxtC10T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC2P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC2P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC2P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC3P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC3P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC3P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC4P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC4P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC4P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC5P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC5P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC5P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC6P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC6P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC6P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC7P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC7P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC7P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T1() As String
            Get
                Return CType(Me("CollageTxtC8T1"),String)
            End Get
            Set
                Me("CollageTxtC8T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T2() As String
            Get
                Return CType(Me("CollageTxtC8T2"),String)
            End Get
            Set
                Me("CollageTxtC8T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T3() As String
            Get
                Return CType(Me("CollageTxtC8T3"),String)
            End Get
            Set
                Me("CollageTxtC8T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T4() As String
            Get
                Return CType(Me("CollageTxtC8T4"),String)
            End Get
            Set
                Me("CollageTxtC8T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T5() As String
            Get
                Return CType(Me("CollageTxtC8T5"),String)
            End Get
            Set
                Me("CollageTxtC8T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T6() As String
            Get
                Return CType(Me("CollageTxtC8T6"),String)
            End Get
            Set
                Me("CollageTxtC8T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T7() As String
            Get
                Return CType(Me("CollageTxtC8T7"),String)
            End Get
            Set
                Me("CollageTxtC8T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC8T8() As String
            Get
                Return CType(Me("CollageTxtC8T8"),String)
            End Get
            Set
                Me("CollageTxtC8T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T1() As String
            Get
                Return CType(Me("CollageTxtC9T1"),String)
            End Get
            Set
                Me("CollageTxtC9T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T2() As String
            Get
                Return CType(Me("CollageTxtC9T2"),String)
            End Get
            Set
                Me("CollageTxtC9T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T3() As String
            Get
                Return CType(Me("CollageTxtC9T3"),String)
            End Get
            Set
                Me("CollageTxtC9T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T4() As String
            Get
                Return CType(Me("CollageTxtC9T4"),String)
            End Get
            Set
                Me("CollageTxtC9T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T5() As String
            Get
                Return CType(Me("CollageTxtC9T5"),String)
            End Get
            Set
                Me("CollageTxtC9T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T6() As String
            Get
                Return CType(Me("CollageTxtC9T6"),String)
            End Get
            Set
                Me("CollageTxtC9T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T7() As String
            Get
                Return CType(Me("CollageTxtC9T7"),String)
            End Get
            Set
                Me("CollageTxtC9T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC9T8() As String
            Get
                Return CType(Me("CollageTxtC9T8"),String)
            End Get
            Set
                Me("CollageTxtC9T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic1() As String
            Get
                Return CType(Me("djpic1"),String)
            End Get
            Set
                Me("djpic1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic2() As String
            Get
                Return CType(Me("djpic2"),String)
            End Get
            Set
                Me("djpic2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic3() As String
            Get
                Return CType(Me("djpic3"),String)
            End Get
            Set
                Me("djpic3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic4() As String
            Get
                Return CType(Me("djpic4"),String)
            End Get
            Set
                Me("djpic4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic5() As String
            Get
                Return CType(Me("djpic5"),String)
            End Get
            Set
                Me("djpic5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic6() As String
            Get
                Return CType(Me("djpic6"),String)
            End Get
            Set
                Me("djpic6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic7() As String
            Get
                Return CType(Me("djpic7"),String)
            End Get
            Set
                Me("djpic7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic8() As String
            Get
                Return CType(Me("djpic8"),String)
            End Get
            Set
                Me("djpic8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic9() As String
            Get
                Return CType(Me("djpic9"),String)
            End Get
            Set
                Me("djpic9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic10() As String
            Get
                Return CType(Me("djpic10"),String)
            End Get
            Set
                Me("djpic10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic11() As String
            Get
                Return CType(Me("djpic11"),String)
            End Get
            Set
                Me("djpic11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic12() As String
            Get
                Return CType(Me("djpic12"),String)
            End Get
            Set
                Me("djpic12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic13() As String
            Get
                Return CType(Me("djpic13"),String)
            End Get
            Set
                Me("djpic13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic14() As String
            Get
                Return CType(Me("djpic14"),String)
            End Get
            Set
                Me("djpic14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic15() As String
            Get
                Return CType(Me("djpic15"),String)
            End Get
            Set
                Me("djpic15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic16() As String
            Get
                Return CType(Me("djpic16"),String)
            End Get
            Set
                Me("djpic16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic17() As String
            Get
                Return CType(Me("djpic17"),String)
            End Get
            Set
                Me("djpic17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic18() As String
            Get
                Return CType(Me("djpic18"),String)
            End Get
            Set
                Me("djpic18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic19() As String
            Get
                Return CType(Me("djpic19"),String)
            End Get
            Set
                Me("djpic19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic20() As String
            Get
                Return CType(Me("djpic20"),String)
            End Get
            Set
                Me("djpic20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic21() As String
            Get
                Return CType(Me("djpic21"),String)
            End Get
            Set
                Me("djpic21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic22() As String
            Get
                Return CType(Me("djpic22"),String)
            End Get
            Set
                Me("djpic22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic23() As String
            Get
                Return CType(Me("djpic23"),String)
            End Get
            Set
                Me("djpic23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic24() As String
            Get
                Return CType(Me("djpic24"),String)
            End Get
            Set
                Me("djpic24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic25() As String
            Get
                Return CType(Me("djpic25"),String)
            End Get
            Set
                Me("djpic25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic26() As String
            Get
                Return CType(Me("djpic26"),String)
            End Get
            Set
                Me("djpic26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic27() As String
            Get
                Return CType(Me("djpic27"),String)
            End Get
            Set
                Me("djpic27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic28() As String
            Get
                Return CType(Me("djpic28"),String)
            End Get
            Set
                Me("djpic28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic29() As String
            Get
                Return CType(Me("djpic29"),String)
            End Get
            Set
                Me("djpic29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic30() As String
            Get
                Return CType(Me("djpic30"),String)
            End Get
            Set
                Me("djpic30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic31() As String
            Get
                Return CType(Me("djpic31"),String)
            End Get
            Set
                Me("djpic31") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic32() As String
            Get
                Return CType(Me("djpic32"),String)
            End Get
            Set
                Me("djpic32") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic33() As String
            Get
                Return CType(Me("djpic33"),String)
            End Get
            Set
                Me("djpic33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic34() As String
            Get
                Return CType(Me("djpic34"),String)
            End Get
            Set
                Me("djpic34") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic35() As String
            Get
                Return CType(Me("djpic35"),String)
            End Get
            Set
                Me("djpic35") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic36() As String
            Get
                Return CType(Me("djpic36"),String)
            End Get
            Set
                Me("djpic36") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic37() As String
            Get
                Return CType(Me("djpic37"),String)
            End Get
            Set
                Me("djpic37") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic38() As String
            Get
                Return CType(Me("djpic38"),String)
            End Get
            Set
                Me("djpic38") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic39() As String
            Get
                Return CType(Me("djpic39"),String)
            End Get
            Set
                Me("djpic39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic40() As String
            Get
                Return CType(Me("djpic40"),String)
            End Get
            Set
                Me("djpic40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic41() As String
            Get
                Return CType(Me("djpic41"),String)
            End Get
            Set
                Me("djpic41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic42() As String
            Get
                Return CType(Me("djpic42"),String)
            End Get
            Set
                Me("djpic42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic43() As String
            Get
                Return CType(Me("djpic43"),String)
            End Get
            Set
                Me("djpic43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic44() As String
            Get
                Return CType(Me("djpic44"),String)
            End Get
            Set
                Me("djpic44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic45() As String
            Get
                Return CType(Me("djpic45"),String)
            End Get
            Set
                Me("djpic45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic46() As String
            Get
                Return CType(Me("djpic46"),String)
            End Get
            Set
                Me("djpic46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic47() As String
            Get
                Return CType(Me("djpic47"),String)
            End Get
            Set
                Me("djpic47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic48() As String
            Get
                Return CType(Me("djpic48"),String)
            End Get
            Set
                Me("djpic48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic49() As String
            Get
                Return CType(Me("djpic49"),String)
            End Get
            Set
                Me("djpic49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic50() As String
            Get
                Return CType(Me("djpic50"),String)
            End Get
            Set
                Me("djpic50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic51() As String
            Get
                Return CType(Me("djpic51"),String)
            End Get
            Set
                Me("djpic51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic52() As String
            Get
                Return CType(Me("djpic52"),String)
            End Get
            Set
                Me("djpic52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic53() As String
            Get
                Return CType(Me("djpic53"),String)
            End Get
            Set
                Me("djpic53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic54() As String
            Get
                Return CType(Me("djpic54"),String)
            End Get
            Set
                Me("djpic54") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic55() As String
            Get
                Return CType(Me("djpic55"),String)
            End Get
            Set
                Me("djpic55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic56() As String
            Get
                Return CType(Me("djpic56"),String)
            End Get
            Set
                Me("djpic56") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic57() As String
            Get
                Return CType(Me("djpic57"),String)
            End Get
            Set
                Me("djpic57") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic58() As String
            Get
                Return CType(Me("djpic58"),String)
            End Get
            Set
                Me("djpic58") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic59() As String
            Get
                Return CType(Me("djpic59"),String)
            End Get
            Set
                Me("djpic59") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic60() As String
            Get
                Return CType(Me("djpic60"),String)
            End Get
            Set
                Me("djpic60") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic61() As String
            Get
                Return CType(Me("djpic61"),String)
            End Get
            Set
                Me("djpic61") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic62() As String
            Get
                Return CType(Me("djpic62"),String)
            End Get
            Set
                Me("djpic62") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic63() As String
            Get
                Return CType(Me("djpic63"),String)
            End Get
            Set
                Me("djpic63") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property djpic64() As String
            Get
                Return CType(Me("djpic64"),String)
            End Get
            Set
                Me("djpic64") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX1() As String
            Get
                Return CType(Me("FrontPicX1"),String)
            End Get
            Set
                Me("FrontPicX1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX2() As String
            Get
                Return CType(Me("FrontPicX2"),String)
            End Get
            Set
                Me("FrontPicX2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX3() As String
            Get
                Return CType(Me("FrontPicX3"),String)
            End Get
            Set
                Me("FrontPicX3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX4() As String
            Get
                Return CType(Me("FrontPicX4"),String)
            End Get
            Set
                Me("FrontPicX4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX5() As String
            Get
                Return CType(Me("FrontPicX5"),String)
            End Get
            Set
                Me("FrontPicX5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX6() As String
            Get
                Return CType(Me("FrontPicX6"),String)
            End Get
            Set
                Me("FrontPicX6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX7() As String
            Get
                Return CType(Me("FrontPicX7"),String)
            End Get
            Set
                Me("FrontPicX7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicX8() As String
            Get
                Return CType(Me("FrontPicX8"),String)
            End Get
            Set
                Me("FrontPicX8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY1() As String
            Get
                Return CType(Me("FrontPicY1"),String)
            End Get
            Set
                Me("FrontPicY1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY2() As String
            Get
                Return CType(Me("FrontPicY2"),String)
            End Get
            Set
                Me("FrontPicY2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY3() As String
            Get
                Return CType(Me("FrontPicY3"),String)
            End Get
            Set
                Me("FrontPicY3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY4() As String
            Get
                Return CType(Me("FrontPicY4"),String)
            End Get
            Set
                Me("FrontPicY4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY5() As String
            Get
                Return CType(Me("FrontPicY5"),String)
            End Get
            Set
                Me("FrontPicY5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY6() As String
            Get
                Return CType(Me("FrontPicY6"),String)
            End Get
            Set
                Me("FrontPicY6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY7() As String
            Get
                Return CType(Me("FrontPicY7"),String)
            End Get
            Set
                Me("FrontPicY7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicY8() As String
            Get
                Return CType(Me("FrontPicY8"),String)
            End Get
            Set
                Me("FrontPicY8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa1() As String
            Get
                Return CType(Me("FrontPicZa1"),String)
            End Get
            Set
                Me("FrontPicZa1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa2() As String
            Get
                Return CType(Me("FrontPicZa2"),String)
            End Get
            Set
                Me("FrontPicZa2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa3() As String
            Get
                Return CType(Me("FrontPicZa3"),String)
            End Get
            Set
                Me("FrontPicZa3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa4() As String
            Get
                Return CType(Me("FrontPicZa4"),String)
            End Get
            Set
                Me("FrontPicZa4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa5() As String
            Get
                Return CType(Me("FrontPicZa5"),String)
            End Get
            Set
                Me("FrontPicZa5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa6() As String
            Get
                Return CType(Me("FrontPicZa6"),String)
            End Get
            Set
                Me("FrontPicZa6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa7() As String
            Get
                Return CType(Me("FrontPicZa7"),String)
            End Get
            Set
                Me("FrontPicZa7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZa8() As String
            Get
                Return CType(Me("FrontPicZa8"),String)
            End Get
            Set
                Me("FrontPicZa8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb1() As String
            Get
                Return CType(Me("FrontPicZb1"),String)
            End Get
            Set
                Me("FrontPicZb1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb2() As String
            Get
                Return CType(Me("FrontPicZb2"),String)
            End Get
            Set
                Me("FrontPicZb2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb3() As String
            Get
                Return CType(Me("FrontPicZb3"),String)
            End Get
            Set
                Me("FrontPicZb3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb4() As String
            Get
                Return CType(Me("FrontPicZb4"),String)
            End Get
            Set
                Me("FrontPicZb4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb5() As String
            Get
                Return CType(Me("FrontPicZb5"),String)
            End Get
            Set
                Me("FrontPicZb5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb6() As String
            Get
                Return CType(Me("FrontPicZb6"),String)
            End Get
            Set
                Me("FrontPicZb6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb7() As String
            Get
                Return CType(Me("FrontPicZb7"),String)
            End Get
            Set
                Me("FrontPicZb7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FrontPicZb8() As String
            Get
                Return CType(Me("FrontPicZb8"),String)
            End Get
            Set
                Me("FrontPicZb8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca1() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca2() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca3() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca4() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca5() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca6() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca7() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayListLoca8() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayListLoca8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayListLoca8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz1() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz2() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz3() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz4() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz5() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz6() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz7() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz7"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayListSz8() As Global.System.Drawing.Color
            Get
                Return CType(Me("PlayListSz8"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PlayListSz8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf1() As String
            Get
                Return CType(Me("PlnamSf1"),String)
            End Get
            Set
                Me("PlnamSf1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf2() As String
            Get
                Return CType(Me("PlnamSf2"),String)
            End Get
            Set
                Me("PlnamSf2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf3() As String
            Get
                Return CType(Me("PlnamSf3"),String)
            End Get
            Set
                Me("PlnamSf3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf4() As String
            Get
                Return CType(Me("PlnamSf4"),String)
            End Get
            Set
                Me("PlnamSf4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf5() As String
            Get
                Return CType(Me("PlnamSf5"),String)
            End Get
            Set
                Me("PlnamSf5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf6() As String
            Get
                Return CType(Me("PlnamSf6"),String)
            End Get
            Set
                Me("PlnamSf6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf7() As String
            Get
                Return CType(Me("PlnamSf7"),String)
            End Get
            Set
                Me("PlnamSf7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf8() As String
            Get
                Return CType(Me("PlnamSf8"),String)
            End Get
            Set
                Me("PlnamSf8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf9() As String
            Get
                Return CType(Me("PlnamSf9"),String)
            End Get
            Set
                Me("PlnamSf9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf10() As String
            Get
                Return CType(Me("PlnamSf10"),String)
            End Get
            Set
                Me("PlnamSf10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf11() As String
            Get
                Return CType(Me("PlnamSf11"),String)
            End Get
            Set
                Me("PlnamSf11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf12() As String
            Get
                Return CType(Me("PlnamSf12"),String)
            End Get
            Set
                Me("PlnamSf12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf13() As String
            Get
                Return CType(Me("PlnamSf13"),String)
            End Get
            Set
                Me("PlnamSf13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf14() As String
            Get
                Return CType(Me("PlnamSf14"),String)
            End Get
            Set
                Me("PlnamSf14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf15() As String
            Get
                Return CType(Me("PlnamSf15"),String)
            End Get
            Set
                Me("PlnamSf15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf16() As String
            Get
                Return CType(Me("PlnamSf16"),String)
            End Get
            Set
                Me("PlnamSf16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf17() As String
            Get
                Return CType(Me("PlnamSf17"),String)
            End Get
            Set
                Me("PlnamSf17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf18() As String
            Get
                Return CType(Me("PlnamSf18"),String)
            End Get
            Set
                Me("PlnamSf18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf19() As String
            Get
                Return CType(Me("PlnamSf19"),String)
            End Get
            Set
                Me("PlnamSf19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf20() As String
            Get
                Return CType(Me("PlnamSf20"),String)
            End Get
            Set
                Me("PlnamSf20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf21() As String
            Get
                Return CType(Me("PlnamSf21"),String)
            End Get
            Set
                Me("PlnamSf21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf22() As String
            Get
                Return CType(Me("PlnamSf22"),String)
            End Get
            Set
                Me("PlnamSf22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf23() As String
            Get
                Return CType(Me("PlnamSf23"),String)
            End Get
            Set
                Me("PlnamSf23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf24() As String
            Get
                Return CType(Me("PlnamSf24"),String)
            End Get
            Set
                Me("PlnamSf24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf25() As String
            Get
                Return CType(Me("PlnamSf25"),String)
            End Get
            Set
                Me("PlnamSf25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlnamSf26() As String
            Get
                Return CType(Me("PlnamSf26"),String)
            End Get
            Set
                Me("PlnamSf26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ScreenBrowse() As String
            Get
                Return CType(Me("ScreenBrowse"),String)
            End Get
            Set
                Me("ScreenBrowse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow1() As String
            Get
                Return CType(Me("webdjbrow1"),String)
            End Get
            Set
                Me("webdjbrow1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow2() As String
            Get
                Return CType(Me("webdjbrow2"),String)
            End Get
            Set
                Me("webdjbrow2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow3() As String
            Get
                Return CType(Me("webdjbrow3"),String)
            End Get
            Set
                Me("webdjbrow3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow4() As String
            Get
                Return CType(Me("webdjbrow4"),String)
            End Get
            Set
                Me("webdjbrow4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow5() As String
            Get
                Return CType(Me("webdjbrow5"),String)
            End Get
            Set
                Me("webdjbrow5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow6() As String
            Get
                Return CType(Me("webdjbrow6"),String)
            End Get
            Set
                Me("webdjbrow6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow7() As String
            Get
                Return CType(Me("webdjbrow7"),String)
            End Get
            Set
                Me("webdjbrow7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property webdjbrow8() As String
            Get
                Return CType(Me("webdjbrow8"),String)
            End Get
            Set
                Me("webdjbrow8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav1() As String
            Get
                Return CType(Me("WidgPicSav1"),String)
            End Get
            Set
                Me("WidgPicSav1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav2() As String
            Get
                Return CType(Me("WidgPicSav2"),String)
            End Get
            Set
                Me("WidgPicSav2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav3() As String
            Get
                Return CType(Me("WidgPicSav3"),String)
            End Get
            Set
                Me("WidgPicSav3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav4() As String
            Get
                Return CType(Me("WidgPicSav4"),String)
            End Get
            Set
                Me("WidgPicSav4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav5() As String
            Get
                Return CType(Me("WidgPicSav5"),String)
            End Get
            Set
                Me("WidgPicSav5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav6() As String
            Get
                Return CType(Me("WidgPicSav6"),String)
            End Get
            Set
                Me("WidgPicSav6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav7() As String
            Get
                Return CType(Me("WidgPicSav7"),String)
            End Get
            Set
                Me("WidgPicSav7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WidgPicSav8() As String
            Get
                Return CType(Me("WidgPicSav8"),String)
            End Get
            Set
                Me("WidgPicSav8") = value
            End Set
        End Property
    End Class
End Namespace
