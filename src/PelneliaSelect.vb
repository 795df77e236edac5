' Declares the fields of a Windows Forms window, chiefly its controls, timers and dialogs, along
' with two private fields that track a previous position and a count. Each control field is
' declared WithEvents, so event handlers elsewhere in the class can bind to it with Handles
' clauses. Option Compare Text makes the = operator, Like and other Visual Basic string
' comparisons in this file ignore case. The Imports of both System.Timers and System.Drawing bring
' overlapping type names into scope, which is why the fields spell out their full types.
Option Compare Text

Imports VB = Microsoft.VisualBasic
Imports System.String
Imports System
Imports System.Security.AccessControl
Imports System.IO.Directory
Imports System.Environment
Imports System.Drawing.Imaging
Imports ShockwaveFlashObjects
Imports System.Drawing
Imports System.ComponentModel
Imports System.Timers
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Under WithEvents each of these fields acts as a property. Assigning a new control to it
    ''' detaches any Handles-bound handlers from the old instance and attaches them to the new one.
    ''' Setting it to Nothing leaves those handlers attached to no control. Friend lets any code in
    ''' the same assembly read or replace these controls.
    ''' </summary>
    Friend WithEvents VidNone As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio buttons that share a parent container clear one another when checked. Which of these
    ''' buttons exclude each other therefore depends on the parent each one is given when the
    ''' controls are built, not on where they are declared here.
    ''' </summary>
    Friend WithEvents PictureSolo As System.Windows.Forms.RadioButton
    Friend WithEvents PicPause As System.Windows.Forms.PictureBox
    Friend WithEvents PicStart As System.Windows.Forms.PictureBox
    Friend WithEvents VideosQty2 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents VideosQty3 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents VideosQty4 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents VideosQty As System.Windows.Forms.Label
    Friend WithEvents VidQty As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields are qualified as System.Windows.Forms.Timer because the System.Timers import
    ''' also brings in a type named Timer, and an unqualified name would be ambiguous. A Windows
    ''' Forms timer raises Tick on the UI thread through the message loop. Its handlers can
    ''' therefore touch controls directly, but a slow handler freezes the window and delays every
    ''' other timer's ticks.
    ''' </summary>
    Friend WithEvents Timer33 As System.Windows.Forms.Timer
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents Timer34 As System.Windows.Forms.Timer
    Friend WithEvents Timer35 As System.Windows.Forms.Timer
    Friend WithEvents Timer36 As System.Windows.Forms.Timer
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    Friend WithEvents Timer27 As System.Windows.Forms.Timer
    Friend WithEvents Timer28 As System.Windows.Forms.Timer
    Friend WithEvents Timer341 As System.Windows.Forms.Timer
    Friend WithEvents Timer342 As System.Windows.Forms.Timer
    Friend WithEvents Timer343 As System.Windows.Forms.Timer
    Friend WithEvents Timer344 As System.Windows.Forms.Timer
    Friend WithEvents Timer353 As System.Windows.Forms.Timer
    Friend WithEvents Timer354 As System.Windows.Forms.Timer
    Friend WithEvents Timer355 As System.Windows.Forms.Timer
    Friend WithEvents Timer356 As System.Windows.Forms.Timer
    Friend WithEvents Timer352 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A TextBox holds only a string. Any numeric use of its contents must convert the text, and
    ''' that conversion fails on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents VolumeSliderTime As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents AudioMix As System.Windows.Forms.CheckBox
    Friend WithEvents ResetAllVIdeos As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DeskMix As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A GroupBox is a container in its own right. Radio buttons inside it form their own exclusive
    ''' set, separate from radio buttons placed directly on the form or in another group box.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecordSound As System.Windows.Forms.RadioButton
    Friend WithEvents RecordCursor As System.Windows.Forms.RadioButton
    Friend WithEvents RecordRegion As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents StartRecording As System.Windows.Forms.PictureBox
    Friend WithEvents StopRecording As System.Windows.Forms.PictureBox
    Friend WithEvents rXeje As System.Windows.Forms.Label
    Friend WithEvents rYeje As System.Windows.Forms.Label
    Friend WithEvents rHeigth As System.Windows.Forms.Label
    Friend WithEvents rWidth As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents VideoTimng As System.Windows.Forms.TextBox
    Friend WithEvents HideWOrld As System.Windows.Forms.CheckBox
    Friend WithEvents VideoDeskMix As System.Windows.Forms.RadioButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents MaxWebPreviewSrn As System.Windows.Forms.CheckBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage appears only after it is added to a TabControl's TabPages collection. The controls
    ''' on a page that is not selected still exist and can still be read and changed from code.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents WebArt As System.Windows.Forms.RadioButton
    Friend WithEvents WebArtDisactivation As System.Windows.Forms.RadioButton
    Friend WithEvents ActivateWidgetsBords As System.Windows.Forms.CheckBox
    Friend WithEvents PauseWebWidgets As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents VideosFrameBorders As System.Windows.Forms.CheckBox
    Friend WithEvents PicframeActBorder As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ShowDialog blocks until the user closes the dialog. FileName should be read only when the
    ''' result is DialogResult.OK, because a cancelled dialog leaves FileName at its previous value.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents AllSimultaneousFrmClr3 As System.Windows.Forms.CheckBox
    Friend WithEvents TxtViewer As System.Windows.Forms.PictureBox
    Friend WithEvents ChngPoPoutTxt As System.Windows.Forms.TextBox
    Friend WithEvents TxtOption As System.Windows.Forms.TextBox
    Friend WithEvents TxtCloser As System.Windows.Forms.PictureBox
    Friend WithEvents chngPopTextColor As System.Windows.Forms.PictureBox
    Friend WithEvents chngPopTextfnt As System.Windows.Forms.PictureBox
    Friend WithEvents chngPopTextBckgColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' FontDialog1.Font returns the font chosen in the last accepted dialog. As with the file
    ''' dialog, the result of ShowDialog should be checked before applying that font to text or
    ''' controls.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents TMovement As System.Windows.Forms.Label
    Friend WithEvents TextsMoving As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ActvDJWidget As System.Windows.Forms.CheckBox
    Friend WithEvents ActvFrameWidgets As System.Windows.Forms.CheckBox
    Friend WithEvents TxtTopMode As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TxtWebLinks As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ViewAllTxts As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The order of declaration here has no bearing on layout or tab order. Those come from the
    ''' parent and index each control is given when the controls are built and added.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this Private. Point is a structure, so it holds (0,0) until first
    ''' assigned, and that default cannot be told apart from a real point at the origin. Reading it
    ''' returns a copy, so changing the copy leaves this field as it was.
    ''' </summary>
    Dim mPrevPos As Point
    ''' <summary>
    ''' Starts at 0. Integer stops at 2,147,483,647, and with Visual Basic's default overflow
    ''' checking, going past that throws OverflowException instead of wrapping. Counting once per
    ''' tick at a 100 ms interval, that limit is about 6.8 years away.
    ''' </summary>
    Private timercount As Integer
End Class
