Option Compare Text
Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC8P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC8P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC8P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC9P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC9P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC9P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtC10P8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtC10P8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtC10P8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT1() As String
            Get
                Return CType(Me("CollageTxtCT1"),String)
            End Get
            Set
                Me("CollageTxtCT1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT2() As String
            Get
                Return CType(Me("CollageTxtCT2"),String)
            End Get
            Set
                Me("CollageTxtCT2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT3() As String
            Get
                Return CType(Me("CollageTxtCT3"),String)
            End Get
            Set
                Me("CollageTxtCT3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT4() As String
            Get
                Return CType(Me("CollageTxtCT4"),String)
            End Get
            Set
                Me("CollageTxtCT4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT5() As String
            Get
                Return CType(Me("CollageTxtCT5"),String)
            End Get
            Set
                Me("CollageTxtCT5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT6() As String
            Get
                Return CType(Me("CollageTxtCT6"),String)
            End Get
            Set
                Me("CollageTxtCT6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT7() As String
            Get
                Return CType(Me("CollageTxtCT7"),String)
            End Get
            Set
                Me("CollageTxtCT7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT8() As String
            Get
                Return CType(Me("CollageTxtCT8"),String)
            End Get
            Set
                Me("CollageTxtCT8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T1() As String
            Get
                Return CType(Me("CollageTxtC2T1"),String)
            End Get
            Set
                Me("CollageTxtC2T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T2() As String
            Get
                Return CType(Me("CollageTxtC2T2"),String)
            End Get
            Set
                Me("CollageTxtC2T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T3() As String
            Get
                Return CType(Me("CollageTxtC2T3"),String)
            End Get
            Set
                Me("CollageTxtC2T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T4() As String
            Get
                Return CType(Me("CollageTxtC2T4"),String)
            End Get
            Set
                Me("CollageTxtC2T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T5() As String
            Get
                Return CType(Me("CollageTxtC2T5"),String)
            End Get
            Set
                Me("CollageTxtC2T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T6() As String
            Get
                Return CType(Me("CollageTxtC2T6"),String)
            End Get
            Set
                Me("CollageTxtC2T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T7() As String
            Get
                Return CType(Me("CollageTxtC2T7"),String)
            End Get
            Set
                Me("CollageTxtC2T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC2T8() As String
            Get
                Return CType(Me("CollageTxtC2T8"),String)
            End Get
            Set
                Me("CollageTxtC2T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T1() As String
            Get
                Return CType(Me("CollageTxtC3T1"),String)
            End Get
            Set
                Me("CollageTxtC3T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T2() As String
            Get
                Return CType(Me("CollageTxtC3T2"),String)
            End Get
            Set
                Me("CollageTxtC3T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T3() As String
            Get
                Return CType(Me("CollageTxtC3T3"),String)
            End Get
            Set
                Me("CollageTxtC3T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T4() As String
            Get
                Return CType(Me("CollageTxtC3T4"),String)
            End Get
            Set
                Me("CollageTxtC3T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T5() As String
            Get
                Return CType(Me("CollageTxtC3T5"),String)
            End Get
            Set
                Me("CollageTxtC3T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T6() As String
            Get
                Return CType(Me("CollageTxtC3T6"),String)
            End Get
            Set
                Me("CollageTxtC3T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T7() As String
            Get
                Return CType(Me("CollageTxtC3T7"),String)
            End Get
            Set
                Me("CollageTxtC3T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC3T8() As String
            Get
                Return CType(Me("CollageTxtC3T8"),String)
            End Get
            Set
                Me("CollageTxtC3T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T1() As String
            Get
                Return CType(Me("CollageTxtC4T1"),String)
            End Get
            Set
                Me("CollageTxtC4T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T2() As String
            Get
                Return CType(Me("CollageTxtC4T2"),String)
            End Get
            Set
                Me("CollageTxtC4T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T3() As String
            Get
                Return CType(Me("CollageTxtC4T3"),String)
            End Get
            Set
                Me("CollageTxtC4T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T4() As String
            Get
                Return CType(Me("CollageTxtC4T4"),String)
            End Get
            Set
                Me("CollageTxtC4T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T5() As String
            Get
                Return CType(Me("CollageTxtC4T5"),String)
            End Get
            Set
                Me("CollageTxtC4T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T6() As String
            Get
                Return CType(Me("CollageTxtC4T6"),String)
            End Get
            Set
                Me("CollageTxtC4T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T7() As String
            Get
                Return CType(Me("CollageTxtC4T7"),String)
            End Get
            Set
                Me("CollageTxtC4T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC4T8() As String
            Get
                Return CType(Me("CollageTxtC4T8"),String)
            End Get
            Set
                Me("CollageTxtC4T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T1() As String
            Get
                Return CType(Me("CollageTxtC5T1"),String)
            End Get
            Set
                Me("CollageTxtC5T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T2() As String
            Get
                Return CType(Me("CollageTxtC5T2"),String)
            End Get
            Set
                Me("CollageTxtC5T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T3() As String
            Get
                Return CType(Me("CollageTxtC5T3"),String)
            End Get
            Set
                Me("CollageTxtC5T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T4() As String
            Get
                Return CType(Me("CollageTxtC5T4"),String)
            End Get
            Set
                Me("CollageTxtC5T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T5() As String
            Get
                Return CType(Me("CollageTxtC5T5"),String)
            End Get
            Set
                Me("CollageTxtC5T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T6() As String
            Get
                Return CType(Me("CollageTxtC5T6"),String)
            End Get
            Set
                Me("CollageTxtC5T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T7() As String
            Get
                Return CType(Me("CollageTxtC5T7"),String)
            End Get
            Set
                Me("CollageTxtC5T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC5T8() As String
            Get
                Return CType(Me("CollageTxtC5T8"),String)
            End Get
            Set
                Me("CollageTxtC5T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T1() As String
            Get
                Return CType(Me("CollageTxtC6T1"),String)
            End Get
            Set
                Me("CollageTxtC6T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T2() As String
            Get
                Return CType(Me("CollageTxtC6T2"),String)
            End Get
            Set
                Me("CollageTxtC6T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T3() As String
            Get
                Return CType(Me("CollageTxtC6T3"),String)
            End Get
            Set
                Me("CollageTxtC6T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T4() As String
            Get
                Return CType(Me("CollageTxtC6T4"),String)
            End Get
            Set
                Me("CollageTxtC6T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T5() As String
            Get
                Return CType(Me("CollageTxtC6T5"),String)
            End Get
            Set
                Me("CollageTxtC6T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T6() As String
            Get
                Return CType(Me("CollageTxtC6T6"),String)
            End Get
            Set
                Me("CollageTxtC6T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T7() As String
            Get
                Return CType(Me("CollageTxtC6T7"),String)
            End Get
            Set
                Me("CollageTxtC6T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC6T8() As String
            Get
                Return CType(Me("CollageTxtC6T8"),String)
            End Get
            Set
                Me("CollageTxtC6T8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T1() As String
            Get
                Return CType(Me("CollageTxtC7T1"),String)
            End Get
            Set
                Me("CollageTxtC7T1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T2() As String
            Get
                Return CType(Me("CollageTxtC7T2"),String)
            End Get
            Set
                Me("CollageTxtC7T2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T3() As String
            Get
                Return CType(Me("CollageTxtC7T3"),String)
            End Get
            Set
                Me("CollageTxtC7T3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T4() As String
            Get
                Return CType(Me("CollageTxtC7T4"),String)
            End Get
            Set
                Me("CollageTxtC7T4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T5() As String
            Get
                Return CType(Me("CollageTxtC7T5"),String)
            End Get
            Set
                Me("CollageTxtC7T5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T6() As String
            Get
                Return CType(Me("CollageTxtC7T6"),String)
            End Get
            Set
                Me("CollageTxtC7T6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T7() As String
            Get
                Return CType(Me("CollageTxtC7T7"),String)
            End Get
            Set
                Me("CollageTxtC7T7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtC7T8() As String
            Get
                Return CType(Me("CollageTxtC7T8"),String)
            End Get
            Set
                Me("CollageTxtC7T8") = value
            End Set
        End Property
    End Class
End Namespace
