Option Compare Text
Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property soundsel74() As String
            Get
                Return CType(Me("soundsel74"),String)
            End Get
            Set
                Me("soundsel74") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property soundsel75() As String
            Get
                Return CType(Me("soundsel75"),String)
            End Get
            Set
                Me("soundsel75") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property soundsel76() As String
            Get
                Return CType(Me("soundsel76"),String)
            End Get
            Set
                Me("soundsel76") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property soundsel77() As String
            Get
                Return CType(Me("soundsel77"),String)
            End Get
            Set
                Me("soundsel77") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property soundsel78() As String
            Get
                Return CType(Me("soundsel78"),String)
            End Get
            Set
                Me("soundsel78") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver1() As String
            Get
                Return CType(Me("searchSaver1"),String)
            End Get
            Set
                Me("searchSaver1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver2() As String
            Get
                Return CType(Me("searchSaver2"),String)
            End Get
            Set
                Me("searchSaver2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver3() As String
            Get
                Return CType(Me("searchSaver3"),String)
            End Get
            Set
                Me("searchSaver3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver4() As String
            Get
                Return CType(Me("searchSaver4"),String)
            End Get
            Set
                Me("searchSaver4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver5() As String
            Get
                Return CType(Me("searchSaver5"),String)
            End Get
            Set
                Me("searchSaver5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver6() As String
            Get
                Return CType(Me("searchSaver6"),String)
            End Get
            Set
                Me("searchSaver6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver7() As String
            Get
                Return CType(Me("searchSaver7"),String)
            End Get
            Set
                Me("searchSaver7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver8() As String
            Get
                Return CType(Me("searchSaver8"),String)
            End Get
            Set
                Me("searchSaver8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev1() As String
            Get
                Return CType(Me("searchSavePrev1"),String)
            End Get
            Set
                Me("searchSavePrev1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev2() As String
            Get
                Return CType(Me("searchSavePrev2"),String)
            End Get
            Set
                Me("searchSavePrev2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev3() As String
            Get
                Return CType(Me("searchSavePrev3"),String)
            End Get
            Set
                Me("searchSavePrev3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev4() As String
            Get
                Return CType(Me("searchSavePrev4"),String)
            End Get
            Set
                Me("searchSavePrev4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev5() As String
            Get
                Return CType(Me("searchSavePrev5"),String)
            End Get
            Set
                Me("searchSavePrev5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev6() As String
            Get
                Return CType(Me("searchSavePrev6"),String)
            End Get
            Set
                Me("searchSavePrev6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev7() As String
            Get
                Return CType(Me("searchSavePrev7"),String)
            End Get
            Set
                Me("searchSavePrev7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev8() As String
            Get
                Return CType(Me("searchSavePrev8"),String)
            End Get
            Set
                Me("searchSavePrev8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver1() As String
            Get
                Return CType(Me("IndexSaver1"),String)
            End Get
            Set
                Me("IndexSaver1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver2() As String
            Get
                Return CType(Me("IndexSaver2"),String)
            End Get
            Set
                Me("IndexSaver2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver3() As String
            Get
                Return CType(Me("IndexSaver3"),String)
            End Get
            Set
                Me("IndexSaver3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver4() As String
            Get
                Return CType(Me("IndexSaver4"),String)
            End Get
            Set
                Me("IndexSaver4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver5() As String
            Get
                Return CType(Me("IndexSaver5"),String)
            End Get
            Set
                Me("IndexSaver5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver6() As String
            Get
                Return CType(Me("IndexSaver6"),String)
            End Get
            Set
                Me("IndexSaver6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver7() As String
            Get
                Return CType(Me("IndexSaver7"),String)
            End Get
            Set
                Me("IndexSaver7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver8() As String
            Get
                Return CType(Me("IndexSaver8"),String)
            End Get
            Set
                Me("IndexSaver8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev1() As String
            Get
                Return CType(Me("IndexSaverPrev1"),String)
            End Get
            Set
                Me("IndexSaverPrev1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev2() As String
            Get
                Return CType(Me("IndexSaverPrev2"),String)
            End Get
            Set
                Me("IndexSaverPrev2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev3() As String
            Get
                Return CType(Me("IndexSaverPrev3"),String)
            End Get
            Set
                Me("IndexSaverPrev3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev4() As String
            Get
                Return CType(Me("IndexSaverPrev4"),String)
            End Get
            Set
                Me("IndexSaverPrev4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev5() As String
            Get
                Return CType(Me("IndexSaverPrev5"),String)
            End Get
            Set
                Me("IndexSaverPrev5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev6() As String
            Get
                Return CType(Me("IndexSaverPrev6"),String)
            End Get
            Set
                Me("IndexSaverPrev6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev7() As String
            Get
                Return CType(Me("IndexSaverPrev7"),String)
            End Get
            Set
                Me("IndexSaverPrev7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev8() As String
            Get
                Return CType(Me("IndexSaverPrev8"),String)
            End Get
            Set
                Me("IndexSaverPrev8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver1() As String
            Get
                Return CType(Me("PicsearchSaver1"),String)
            End Get
            Set
                Me("PicsearchSaver1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver2() As String
            Get
                Return CType(Me("PicsearchSaver2"),String)
            End Get
            Set
                Me("PicsearchSaver2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver3() As String
            Get
                Return CType(Me("PicsearchSaver3"),String)
            End Get
            Set
                Me("PicsearchSaver3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver4() As String
            Get
                Return CType(Me("PicsearchSaver4"),String)
            End Get
            Set
                Me("PicsearchSaver4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver5() As String
            Get
                Return CType(Me("PicsearchSaver5"),String)
            End Get
            Set
                Me("PicsearchSaver5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver6() As String
            Get
                Return CType(Me("PicsearchSaver6"),String)
            End Get
            Set
                Me("PicsearchSaver6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver7() As String
            Get
                Return CType(Me("PicsearchSaver7"),String)
            End Get
            Set
                Me("PicsearchSaver7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicsearchSaver8() As String
            Get
                Return CType(Me("PicsearchSaver8"),String)
            End Get
            Set
                Me("PicsearchSaver8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev1() As String
            Get
                Return CType(Me("PicSaverPrev1"),String)
            End Get
            Set
                Me("PicSaverPrev1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev2() As String
            Get
                Return CType(Me("PicSaverPrev2"),String)
            End Get
            Set
                Me("PicSaverPrev2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev3() As String
            Get
                Return CType(Me("PicSaverPrev3"),String)
            End Get
            Set
                Me("PicSaverPrev3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev4() As String
            Get
                Return CType(Me("PicSaverPrev4"),String)
            End Get
            Set
                Me("PicSaverPrev4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev5() As String
            Get
                Return CType(Me("PicSaverPrev5"),String)
            End Get
            Set
                Me("PicSaverPrev5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev6() As String
            Get
                Return CType(Me("PicSaverPrev6"),String)
            End Get
            Set
                Me("PicSaverPrev6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev7() As String
            Get
                Return CType(Me("PicSaverPrev7"),String)
            End Get
            Set
                Me("PicSaverPrev7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PicSaverPrev8() As String
            Get
                Return CType(Me("PicSaverPrev8"),String)
            End Get
            Set
                Me("PicSaverPrev8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectNotFound1() As String
            Get
                Return CType(Me("SelectNotFound1"),String)
            End Get
            Set
                Me("SelectNotFound1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver1b() As String
            Get
                Return CType(Me("searchSaver1b"),String)
            End Get
            Set
                Me("searchSaver1b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver2b() As String
            Get
                Return CType(Me("searchSaver2b"),String)
            End Get
            Set
                Me("searchSaver2b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver3b() As String
            Get
                Return CType(Me("searchSaver3b"),String)
            End Get
            Set
                Me("searchSaver3b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver4b() As String
            Get
                Return CType(Me("searchSaver4b"),String)
            End Get
            Set
                Me("searchSaver4b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver5b() As String
            Get
                Return CType(Me("searchSaver5b"),String)
            End Get
            Set
                Me("searchSaver5b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver6b() As String
            Get
                Return CType(Me("searchSaver6b"),String)
            End Get
            Set
                Me("searchSaver6b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver7b() As String
            Get
                Return CType(Me("searchSaver7b"),String)
            End Get
            Set
                Me("searchSaver7b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSaver8b() As String
            Get
                Return CType(Me("searchSaver8b"),String)
            End Get
            Set
                Me("searchSaver8b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev1b() As String
            Get
                Return CType(Me("searchSavePrev1b"),String)
            End Get
            Set
                Me("searchSavePrev1b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev2b() As String
            Get
                Return CType(Me("searchSavePrev2b"),String)
            End Get
            Set
                Me("searchSavePrev2b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev3b() As String
            Get
                Return CType(Me("searchSavePrev3b"),String)
            End Get
            Set
                Me("searchSavePrev3b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev4b() As String
            Get
                Return CType(Me("searchSavePrev4b"),String)
            End Get
            Set
                Me("searchSavePrev4b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev5b() As String
            Get
                Return CType(Me("searchSavePrev5b"),String)
            End Get
            Set
                Me("searchSavePrev5b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev6b() As String
            Get
                Return CType(Me("searchSavePrev6b"),String)
            End Get
            Set
                Me("searchSavePrev6b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev7b() As String
            Get
                Return CType(Me("searchSavePrev7b"),String)
            End Get
            Set
                Me("searchSavePrev7b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property searchSavePrev8b() As String
            Get
                Return CType(Me("searchSavePrev8b"),String)
            End Get
            Set
                Me("searchSavePrev8b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver1b() As String
            Get
                Return CType(Me("IndexSaver1b"),String)
            End Get
            Set
                Me("IndexSaver1b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver2b() As String
            Get
                Return CType(Me("IndexSaver2b"),String)
            End Get
            Set
                Me("IndexSaver2b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver3b() As String
            Get
                Return CType(Me("IndexSaver3b"),String)
            End Get
            Set
                Me("IndexSaver3b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver4b() As String
            Get
                Return CType(Me("IndexSaver4b"),String)
            End Get
            Set
                Me("IndexSaver4b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver5b() As String
            Get
                Return CType(Me("IndexSaver5b"),String)
            End Get
            Set
                Me("IndexSaver5b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver6b() As String
            Get
                Return CType(Me("IndexSaver6b"),String)
            End Get
            Set
                Me("IndexSaver6b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver7b() As String
            Get
                Return CType(Me("IndexSaver7b"),String)
            End Get
            Set
                Me("IndexSaver7b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaver8b() As String
            Get
                Return CType(Me("IndexSaver8b"),String)
            End Get
            Set
                Me("IndexSaver8b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev1b() As String
            Get
                Return CType(Me("IndexSaverPrev1b"),String)
            End Get
            Set
                Me("IndexSaverPrev1b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev2b() As String
            Get
                Return CType(Me("IndexSaverPrev2b"),String)
            End Get
            Set
                Me("IndexSaverPrev2b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexSaverPrev3b() As String
            Get
                Return CType(Me("IndexSaverPrev3b"),String)
            End Get
            Set
                Me("IndexSaverPrev3b") = value
            End Set
        End Property
    End Class
End Namespace
