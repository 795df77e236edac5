' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib).
' A plain Control: it keeps the URL, the play state, the position and the settings that
' the program sets, and reads a file's duration with TagLibSharp. It plays no sound.
Imports System.ComponentModel

Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsWaiting = 7
        wmppsMediaEnded = 8
    End Enum

    Public Class IWMPSettings
        Public Property volume() As Integer = 50
        Public Property mute() As Boolean
    End Class

    Public Class IWMPMedia
        Private ReadOnly _duration As Double
        Public Sub New(ByVal url As String)
            Try
                Using f = TagLib.File.Create(url)
                    _duration = f.Properties.Duration.TotalSeconds
                End Using
            Catch ex As Exception
                _duration = 0
            End Try
        End Sub
        Public ReadOnly Property duration() As Double
            Get
                Return _duration
            End Get
        End Property
    End Class

    Public Class IWMPControls
        Private ReadOnly _player As AxWMPLib.AxWindowsMediaPlayer
        Friend Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            _player = player
        End Sub
        Public Property currentPosition() As Double
        Public Sub play()
            If _player.URL <> "" Then _player.SetState(WMPPlayState.wmppsPlaying)
        End Sub
        Public Sub pause()
            If _player.playState = WMPPlayState.wmppsPlaying Then _player.SetState(WMPPlayState.wmppsPaused)
        End Sub
        Public Sub [stop]()
            currentPosition = 0
            If _player.URL <> "" Then _player.SetState(WMPPlayState.wmppsStopped)
        End Sub
    End Class

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_MediaErrorEvent
        Public pMediaObject As Object
        Public Sub New(ByVal media As Object)
            pMediaObject = media
        End Sub
    End Class

    Public Delegate Sub _WMPOCXEvents_MediaErrorEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaErrorEvent)

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _url As String = ""
        Private _state As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Private _media As WMPLib.IWMPMedia
        Public ReadOnly settings As New WMPLib.IWMPSettings
        Public ReadOnly Ctlcontrols As WMPLib.IWMPControls

        Public Event MediaError As _WMPOCXEvents_MediaErrorEventHandler
        Public Event ErrorEvent As EventHandler
        Public Event PlayStateChange As EventHandler

        Public Sub New()
            Ctlcontrols = New WMPLib.IWMPControls(Me)
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public Property OcxState() As AxHost.State

        ' Setting a URL loads it and starts playing, as the control does with autoStart.
        Public Property URL() As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = If(value, "")
                _media = Nothing
                Ctlcontrols.currentPosition = 0
                If _url = "" Then
                    SetState(WMPLib.WMPPlayState.wmppsUndefined)
                ElseIf Not _url.Contains("://") AndAlso Not IO.File.Exists(_url) Then
                    SetState(WMPLib.WMPPlayState.wmppsUndefined)
                    RaiseEvent MediaError(Me, New _WMPOCXEvents_MediaErrorEvent(_url))
                    RaiseEvent ErrorEvent(Me, EventArgs.Empty)
                Else
                    _media = New WMPLib.IWMPMedia(_url)
                    SetState(WMPLib.WMPPlayState.wmppsPlaying)
                End If
            End Set
        End Property

        Public ReadOnly Property playState() As WMPLib.WMPPlayState
            Get
                Return _state
            End Get
        End Property

        Public ReadOnly Property currentMedia() As WMPLib.IWMPMedia
            Get
                Return _media
            End Get
        End Property

        Friend Sub SetState(ByVal state As WMPLib.WMPPlayState)
            If state = _state Then Return
            _state = state
            RaiseEvent PlayStateChange(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
