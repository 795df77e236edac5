' Declares the fields of a Windows Forms window: its controls, a few integer and Boolean state
' values, a constructor that builds the layout and a Dispose override that releases components.
' Option Compare Text makes the = operator and Like on strings in this file ignore letter case.
Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' New Point() sets both coordinates to zero, so this starts at the origin until code assigns
    ''' it.
    ''' </summary>
    Public mPrevPos As Point = New Point()
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer
    Private _mouseDown As Boolean = False
    Dim down As Boolean = False

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clause on the form attach to these controls' events, and
    ''' assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Wraps the Windows Media Player ActiveX control through the AxWMPLib interop assembly, so
    ''' that COM control must be registered on the machine for the form to load.
    ''' </summary>
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Help As System.Windows.Forms.PictureBox
    Friend WithEvents ToViewWebPreviewScrn As System.Windows.Forms.Button
    Friend WithEvents ToOpenPDF As System.Windows.Forms.Button
    Friend WithEvents ToOpenVideoScreen As System.Windows.Forms.Button
    Friend WithEvents WinFileExlporer As System.Windows.Forms.Button
    Friend WithEvents ActvtSpeech As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RollingText As System.Windows.Forms.Label
    Friend WithEvents PauseMsg As System.Windows.Forms.PictureBox
    Friend WithEvents StartMsg As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents FrontLeftPic As System.Windows.Forms.PictureBox
    Friend WithEvents FrontRightPic As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TranspOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TranspOn As System.Windows.Forms.RadioButton
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents CategorySelector As System.Windows.Forms.Button
    Friend WithEvents Pics As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer6 As Timer

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent assigns it, so
    ''' nothing may touch the controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base Form release its own resources even if disposing the
        ' components throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then managed
            ' components must be left alone; components is Nothing if no component was ever added
            ' to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
