<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn10 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn10 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn10 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn7 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn7 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn7 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn7 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn6 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn6 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn6 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn9 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn9 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn9 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn9 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn3 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn3 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn3 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn8 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn8 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn8 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn8 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn5 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn5 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn5 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn2 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn2 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn2 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn4 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn4 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn4 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveCreationRbtn1 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetCreationRbtn1 As System.Windows.Forms.PictureBox
    Friend WithEvents CreationRbtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadCreationRbtn1 As System.Windows.Forms.PictureBox
    Friend WithEvents MinimzwWidg As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FResizeClose As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button

    Private mPrevPos As New Point
End Class
