Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC3P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC3P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC3P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC4P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC4P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC4P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC5P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC5P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC5P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC6P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC6P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC6P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC7P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC7P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC7P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC8P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC8P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC8P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC9P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC9P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC9P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageC10P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageC10P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageC10P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP9() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP9"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP10() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP10"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP11() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP11"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP12() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP12"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP13() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP13"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP14() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP14"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP15() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP15"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP16() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP16"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP16") = value
            End Set
        End Property
    End Class
End Namespace
