' Holds the designer-side declarations of the Scan window, a Windows Forms form: one WithEvents
' field per control, a point and two counters starting at 900, a constructor and the disposal
' override. Option Compare Text makes string comparisons and Like in this file ignore case. Option
' Strict On rejects implicit narrowing conversions and late binding. The constructor calls
' InitializeComponent first. Dispose releases the component container before handing off to the
' base form.
Option Compare Text
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Scan
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets methods declared with Handles on it receive that control's
    ''' events. Assigning a different object to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents ScanBtn As System.Windows.Forms.Button
    Friend WithEvents ScanClose As System.Windows.Forms.Button
    Friend WithEvents StopScanBtn As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents ScanPics As System.Windows.Forms.Button
    Friend WithEvents StopScanPics As System.Windows.Forms.Button
    Friend WithEvents ReadTextInReader As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents anadirUnEnlace As System.Windows.Forms.TextBox
    Friend WithEvents OpenLinks As System.Windows.Forms.Button
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferPiclistboxLbQty As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferGroupBox As System.Windows.Forms.ListBox
    Friend WithEvents AddLinks As System.Windows.Forms.Button
    Friend WithEvents DeleteLinks As System.Windows.Forms.Button
    Friend WithEvents SaveLinks As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Exitbtn As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog10 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextReaderClear As System.Windows.Forms.Button
    Friend WithEvents NewsReadertxt As System.Windows.Forms.TextBox
    Friend WithEvents EliminarLosEnlaces As System.Windows.Forms.Button
    Friend WithEvents ToAddWebLinks As System.Windows.Forms.Button
    Friend WithEvents AddDifferentLnks As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList As System.Windows.Forms.CheckBox
    Friend WithEvents SavedLinks As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToTurnOffTrans As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TimedLinks As System.Windows.Forms.CheckBox
    Friend WithEvents UserTime As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents TimerVal As System.Windows.Forms.Label
    Friend WithEvents MinimizeScan As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NowPlayingDj As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NowPlayingCat As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToLoadPelneliaSel As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PicturesCategories As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' New Point starts at X = 0, Y = 0.
    ''' </summary>
    Private mPrevPos As New Point
    ''' <summary>
    ''' Both counters start at 900 but are kept as separate fields, so changing one leaves the other
    ''' at its own value.
    ''' </summary>
    Private timercount As Integer = 900
    Private timercount2 As Integer = 900

    ''' <summary>
    ''' InitializeComponent must come before any added setup so that code after it sees the
    ''' designer's fields already assigned.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' When disposing is False, managed objects are left alone and only the base form's
            ' cleanup runs. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base form follows the same rule for
            ' managed objects.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
