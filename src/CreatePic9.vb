' Holds the designer-side half of a Windows Forms window: the fields for its controls (timers,
' panels, picture boxes, buttons, a web browser, a media player and dialogs), a few plain state
' fields, a constructor that builds the controls, and the disposal path that releases them. Option
' Compare Text makes string comparisons written in this file, such as =, <, Like and InStr, ignore
' case and follow the text sort order.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that methods with Handles clauses can bind to its
    ''' events; these fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToLookFor As System.Windows.Forms.TextBox
    Friend WithEvents GenerateSearch As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AvailableMem As System.Windows.Forms.Label
    Friend WithEvents LinksOn As System.Windows.Forms.Button
    Friend WithEvents LinksOff As System.Windows.Forms.Button
    Friend WithEvents ChangeTheMPic As System.Windows.Forms.Button
    Friend WithEvents TurnTheProgOff As System.Windows.Forms.Button
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ExpandBrowser As System.Windows.Forms.Button
    Friend WithEvents ContractBrowser As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrentNewsDisp As System.Windows.Forms.Label
    Friend WithEvents DispPelnelia As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DisplayTimming As System.Windows.Forms.TextBox
    Friend WithEvents TimeElapsed As System.Windows.Forms.Label
    Friend WithEvents NavigNextPage As System.Windows.Forms.PictureBox
    Friend WithEvents DelCurrntPage As System.Windows.Forms.PictureBox
    Friend WithEvents StopOperations As System.Windows.Forms.PictureBox
    Friend WithEvents StartOperations As System.Windows.Forms.PictureBox
    Friend WithEvents LinksInvisible As System.Windows.Forms.Button
    Friend WithEvents LinksVisible As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ExtWebTimming As System.Windows.Forms.CheckBox
    Friend WithEvents ActivateVoiceMan As System.Windows.Forms.CheckBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' The media player is an ActiveX control hosted through its generated Ax wrapper class.
    ''' </summary>
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer

    ''' <summary>
    ''' These fields carry no logic here: the Point starts at (0,0), both flags start False, and the
    ''' four Integer fields default to 0.
    ''' </summary>
    Public mPrevPos As Point = New Point()
    Dim _mouseDown As Boolean = False
    Private alx, clx As Integer
    Private alxH, clxh As Integer
    Private down As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because touching any control field before it returns
    ''' would hit a Nothing reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing True) and only if
            ' it was created; the null check keeps the call from failing when it was not.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
