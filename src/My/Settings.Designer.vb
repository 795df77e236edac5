Option Compare Text
Option Strict On
Option Explicit On


Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.PELNELIA.My.MySettings
            Get
                Return Global.PELNELIA.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP9() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP9"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP10() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP10"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP11() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP11"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP12() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP12"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP13() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP13"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP14() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP14"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP15() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP15"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CreateP16() As Global.System.Drawing.Size
            Get
                Return CType(Me("CreateP16"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CreateP16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT1() As String
            Get
                Return CType(Me("CreateT1"),String)
            End Get
            Set
                Me("CreateT1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT2() As String
            Get
                Return CType(Me("CreateT2"),String)
            End Get
            Set
                Me("CreateT2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT3() As String
            Get
                Return CType(Me("CreateT3"),String)
            End Get
            Set
                Me("CreateT3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT4() As String
            Get
                Return CType(Me("CreateT4"),String)
            End Get
            Set
                Me("CreateT4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT5() As String
            Get
                Return CType(Me("CreateT5"),String)
            End Get
            Set
                Me("CreateT5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT6() As String
            Get
                Return CType(Me("CreateT6"),String)
            End Get
            Set
                Me("CreateT6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT7() As String
            Get
                Return CType(Me("CreateT7"),String)
            End Get
            Set
                Me("CreateT7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT8() As String
            Get
                Return CType(Me("CreateT8"),String)
            End Get
            Set
                Me("CreateT8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LoadScreen() As String
            Get
                Return CType(Me("LoadScreen"),String)
            End Get
            Set
                Me("LoadScreen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT9() As String
            Get
                Return CType(Me("CreateT9"),String)
            End Get
            Set
                Me("CreateT9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT10() As String
            Get
                Return CType(Me("CreateT10"),String)
            End Get
            Set
                Me("CreateT10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT11() As String
            Get
                Return CType(Me("CreateT11"),String)
            End Get
            Set
                Me("CreateT11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT12() As String
            Get
                Return CType(Me("CreateT12"),String)
            End Get
            Set
                Me("CreateT12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT13() As String
            Get
                Return CType(Me("CreateT13"),String)
            End Get
            Set
                Me("CreateT13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT14() As String
            Get
                Return CType(Me("CreateT14"),String)
            End Get
            Set
                Me("CreateT14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT15() As String
            Get
                Return CType(Me("CreateT15"),String)
            End Get
            Set
                Me("CreateT15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateT16() As String
            Get
                Return CType(Me("CreateT16"),String)
            End Get
            Set
                Me("CreateT16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT9() As String
            Get
                Return CType(Me("CollageTxtCT9"),String)
            End Get
            Set
                Me("CollageTxtCT9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT10() As String
            Get
                Return CType(Me("CollageTxtCT10"),String)
            End Get
            Set
                Me("CollageTxtCT10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT11() As String
            Get
                Return CType(Me("CollageTxtCT11"),String)
            End Get
            Set
                Me("CollageTxtCT11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT12() As String
            Get
                Return CType(Me("CollageTxtCT12"),String)
            End Get
            Set
                Me("CollageTxtCT12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT13() As String
            Get
                Return CType(Me("CollageTxtCT13"),String)
            End Get
            Set
                Me("CollageTxtCT13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT14() As String
            Get
                Return CType(Me("CollageTxtCT14"),String)
            End Get
            Set
                Me("CollageTxtCT14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT15() As String
            Get
                Return CType(Me("CollageTxtCT15"),String)
            End Get
            Set
                Me("CollageTxtCT15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageTxtCT16() As String
            Get
                Return CType(Me("CollageTxtCT16"),String)
            End Get
            Set
                Me("CollageTxtCT16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP9() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP9"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP10() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP10"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP11() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP11"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP12() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP12"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP13() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP13"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP14() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP14"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP15() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP15"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageTxtCP16() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageTxtCP16"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageTxtCP16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionSLink() As String
            Get
                Return CType(Me("SelectionSLink"),String)
            End Get
            Set
                Me("SelectionSLink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property HidingPlist() As String
            Get
                Return CType(Me("HidingPlist"),String)
            End Get
            Set
                Me("HidingPlist") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayG1() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayG1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayG1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PlayL1() As Global.System.Drawing.Point
            Get
                Return CType(Me("PlayL1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PlayL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PelneliaWeb() As Integer
            Get
                Return CType(Me("PelneliaWeb"),Integer)
            End Get
            Set
                Me("PelneliaWeb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LoadList() As String
            Get
                Return CType(Me("LoadList"),String)
            End Get
            Set
                Me("LoadList") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionList1() As String
            Get
                Return CType(Me("SelectionList1"),String)
            End Get
            Set
                Me("SelectionList1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionList2() As String
            Get
                Return CType(Me("SelectionList2"),String)
            End Get
            Set
                Me("SelectionList2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionList3() As String
            Get
                Return CType(Me("SelectionList3"),String)
            End Get
            Set
                Me("SelectionList3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionList4() As String
            Get
                Return CType(Me("SelectionList4"),String)
            End Get
            Set
                Me("SelectionList4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SelLoadStrt() As Boolean
            Get
                Return CType(Me("SelLoadStrt"),Boolean)
            End Get
            Set
                Me("SelLoadStrt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SelLoadStrt2() As Boolean
            Get
                Return CType(Me("SelLoadStrt2"),Boolean)
            End Get
            Set
                Me("SelLoadStrt2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SelLoadStrt3() As Boolean
            Get
                Return CType(Me("SelLoadStrt3"),Boolean)
            End Get
            Set
                Me("SelLoadStrt3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SelLoadStrt4() As Boolean
            Get
                Return CType(Me("SelLoadStrt4"),Boolean)
            End Get
            Set
                Me("SelLoadStrt4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionTitle() As String
            Get
                Return CType(Me("SelectionTitle"),String)
            End Get
            Set
                Me("SelectionTitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionTitle2() As String
            Get
                Return CType(Me("SelectionTitle2"),String)
            End Get
            Set
                Me("SelectionTitle2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionTitle3() As String
            Get
                Return CType(Me("SelectionTitle3"),String)
            End Get
            Set
                Me("SelectionTitle3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionTitle4() As String
            Get
                Return CType(Me("SelectionTitle4"),String)
            End Get
            Set
                Me("SelectionTitle4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionList1() As String
            Get
                Return CType(Me("PicSelectionList1"),String)
            End Get
            Set
                Me("PicSelectionList1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionList2() As String
            Get
                Return CType(Me("PicSelectionList2"),String)
            End Get
            Set
                Me("PicSelectionList2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionList3() As String
            Get
                Return CType(Me("PicSelectionList3"),String)
            End Get
            Set
                Me("PicSelectionList3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionList4() As String
            Get
                Return CType(Me("PicSelectionList4"),String)
            End Get
            Set
                Me("PicSelectionList4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelLoadStrt() As String
            Get
                Return CType(Me("PicSelLoadStrt"),String)
            End Get
            Set
                Me("PicSelLoadStrt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelLoadStrt2() As String
            Get
                Return CType(Me("PicSelLoadStrt2"),String)
            End Get
            Set
                Me("PicSelLoadStrt2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelLoadStrt3() As String
            Get
                Return CType(Me("PicSelLoadStrt3"),String)
            End Get
            Set
                Me("PicSelLoadStrt3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelLoadStrt4() As String
            Get
                Return CType(Me("PicSelLoadStrt4"),String)
            End Get
            Set
                Me("PicSelLoadStrt4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionTitle() As String
            Get
                Return CType(Me("PicSelectionTitle"),String)
            End Get
            Set
                Me("PicSelectionTitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionTitle2() As String
            Get
                Return CType(Me("PicSelectionTitle2"),String)
            End Get
            Set
                Me("PicSelectionTitle2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionTitle3() As String
            Get
                Return CType(Me("PicSelectionTitle3"),String)
            End Get
            Set
                Me("PicSelectionTitle3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSelectionTitle4() As String
            Get
                Return CType(Me("PicSelectionTitle4"),String)
            End Get
            Set
                Me("PicSelectionTitle4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Year() As String
            Get
                Return CType(Me("Year"),String)
            End Get
            Set
                Me("Year") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Month() As String
            Get
                Return CType(Me("Month"),String)
            End Get
            Set
                Me("Month") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Day() As String
            Get
                Return CType(Me("Day"),String)
            End Get
            Set
                Me("Day") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property [Checked]() As Boolean
            Get
                Return CType(Me("Checked"),Boolean)
            End Get
            Set
                Me("Checked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PelneliaWebArtPic() As Boolean
            Get
                Return CType(Me("PelneliaWebArtPic"),Boolean)
            End Get
            Set
                Me("PelneliaWebArtPic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PelneliaWebArtWeb() As Boolean
            Get
                Return CType(Me("PelneliaWebArtWeb"),Boolean)
            End Get
            Set
                Me("PelneliaWebArtWeb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PelneliaWebArtVid() As Boolean
            Get
                Return CType(Me("PelneliaWebArtVid"),Boolean)
            End Get
            Set
                Me("PelneliaWebArtVid") = value
            End Set
        End Property
    End Class
End Namespace
