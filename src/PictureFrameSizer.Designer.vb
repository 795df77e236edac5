<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PictureFrameSizer))
        Me.FrameWidthLChange = New System.Windows.Forms.PictureBox()
        Me.PopOutPicRbtn = New System.Windows.Forms.RadioButton()
        Me.ExtPicRbtn = New System.Windows.Forms.RadioButton()
        Me.MainPicRbtn = New System.Windows.Forms.RadioButton()
        Me.FrameTopChange = New System.Windows.Forms.PictureBox()
        Me.FrameWidthRChange = New System.Windows.Forms.PictureBox()
        Me.FrameBottomChange = New System.Windows.Forms.PictureBox()
        Me.ChngPoPoutTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PicCloser = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicOption = New System.Windows.Forms.TextBox()
        Me.TxtOption = New System.Windows.Forms.TextBox()
        Me.TxtCloser = New System.Windows.Forms.PictureBox()
        Me.MainControlRbtn = New System.Windows.Forms.RadioButton()
        Me.MainPlayListsRbtn = New System.Windows.Forms.RadioButton()
        Me.ResizeIFrameInc = New System.Windows.Forms.RadioButton()
        Me.ResizeIFrameReduc = New System.Windows.Forms.RadioButton()
        Me.PicOptionColor = New System.Windows.Forms.TextBox()
        Me.ChngInnerFrmClrs = New System.Windows.Forms.PictureBox()
        Me.None = New System.Windows.Forms.RadioButton()
        Me.PopOutTxtRbtn = New System.Windows.Forms.RadioButton()
        Me.MusicCue = New System.Windows.Forms.RadioButton()
        Me.SelCue = New System.Windows.Forms.PictureBox()
        Me.MainPlayersViewRbtn = New System.Windows.Forms.RadioButton()
        Me.chngPopTextColor = New System.Windows.Forms.PictureBox()
        Me.chngPopTextfnt = New System.Windows.Forms.PictureBox()
        Me.chngPopTextBckgColor = New System.Windows.Forms.PictureBox()
        Me.chngInnerFpic1 = New System.Windows.Forms.PictureBox()
        Me.chngInnerFpic2 = New System.Windows.Forms.PictureBox()
        Me.chngInnerFpic4 = New System.Windows.Forms.PictureBox()
        Me.chngInnerFpic3 = New System.Windows.Forms.PictureBox()
        Me.StopFrmResizing = New System.Windows.Forms.RadioButton()
        Me.VideoPicToggle = New System.Windows.Forms.CheckBox()
        Me.FlashPicRbtn = New System.Windows.Forms.RadioButton()
        Me.RandSize = New System.Windows.Forms.Button()
        Me.RandLocation = New System.Windows.Forms.Button()
        Me.RandHeights = New System.Windows.Forms.Button()
        Me.RandWidhts = New System.Windows.Forms.Button()
        Me.PicClos = New System.Windows.Forms.TextBox()
        Me.PictureBoxViewing = New System.Windows.Forms.PictureBox()
        Me.ViewAllPicinPics = New System.Windows.Forms.CheckBox()
        Me.PicInPicSzRset = New System.Windows.Forms.PictureBox()
        Me.ClickToHideFrms = New System.Windows.Forms.CheckBox()
        Me.PicInPicFrmColors = New System.Windows.Forms.PictureBox()
        Me.PicBoxesRstSizes = New System.Windows.Forms.PictureBox()
        Me.LineEffects = New System.Windows.Forms.CheckBox()
        Me.ScenTxtChng2 = New System.Windows.Forms.TextBox()
        Me.FadeOutEffect = New System.Windows.Forms.CheckBox()
        Me.ChangeFrameSize = New System.Windows.Forms.CheckBox()
        Me.LoadFrontPicsTxts = New System.Windows.Forms.PictureBox()
        Me.Reuse = New System.Windows.Forms.PictureBox()
        Me.WidgetPicRbtn = New System.Windows.Forms.RadioButton()
        Me.CollageTPicRbtn = New System.Windows.Forms.RadioButton()
        Me.PicOption2 = New System.Windows.Forms.TextBox()
        Me.MoveVideoScrn = New System.Windows.Forms.RadioButton()
        Me.PicStyle1 = New System.Windows.Forms.PictureBox()
        Me.PicStyle2 = New System.Windows.Forms.PictureBox()
        Me.PicStyle4 = New System.Windows.Forms.PictureBox()
        Me.PicStyle3 = New System.Windows.Forms.PictureBox()
        Me.BorderStyle2 = New System.Windows.Forms.PictureBox()
        Me.BorderStyle1 = New System.Windows.Forms.PictureBox()
        Me.BorderStyleNone = New System.Windows.Forms.PictureBox()
        Me.PopOutWebInt = New System.Windows.Forms.CheckBox()
        Me.PopOutVideoInt = New System.Windows.Forms.CheckBox()
        Me.GoHomeBrw = New System.Windows.Forms.PictureBox()
        Me.GoBackBrw = New System.Windows.Forms.PictureBox()
        Me.drwlines = New System.Windows.Forms.CheckBox()
        Me.TxtViewer = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHider = New System.Windows.Forms.PictureBox()
        Me.LoadRandCreate = New System.Windows.Forms.PictureBox()
        Me.ChngPoPoutTxt2 = New System.Windows.Forms.TextBox()
        Me.TxtOption2 = New System.Windows.Forms.TextBox()
        Me.chngPopTextBckgColor2 = New System.Windows.Forms.PictureBox()
        Me.chngPopTextColor2 = New System.Windows.Forms.PictureBox()
        Me.chngPopTextfnt2 = New System.Windows.Forms.PictureBox()
        Me.InsideTxtViewer = New System.Windows.Forms.PictureBox()
        Me.InsideTxtCloser = New System.Windows.Forms.PictureBox()
        Me.AutomfrmColor = New System.Windows.Forms.CheckBox()
        Me.AllSimultaneousFrmClr = New System.Windows.Forms.CheckBox()
        Me.AllSimultaneousFrmClr2 = New System.Windows.Forms.CheckBox()
        Me.AllSimultaneousFrmClr3 = New System.Windows.Forms.CheckBox()
        Me.moreoptions = New System.Windows.Forms.PictureBox()
        Me.FrmCloser = New System.Windows.Forms.PictureBox()
        Me.MinimzwWidg = New System.Windows.Forms.PictureBox()
        Me.moreoptions2 = New System.Windows.Forms.PictureBox()
        Me.MinimVideoScreen = New System.Windows.Forms.PictureBox()
        Me.CPanelsOFF = New System.Windows.Forms.PictureBox()
        Me.CPanelsOn = New System.Windows.Forms.PictureBox()
        Me.FrmChangerLoader = New System.Windows.Forms.PictureBox()
        Me.AllwTransp = New System.Windows.Forms.CheckBox()
        Me.ResizeIFramesAll = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer22 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer23 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer24 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer26 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer27 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer28 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer29 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer30 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer31 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer32 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer33 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer34 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer35 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer36 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer37 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer38 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer39 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.FrameWidthLChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrameTopChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrameWidthRChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrameBottomChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCloser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCloser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChngInnerFrmClrs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelCue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextfnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextBckgColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngInnerFpic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngInnerFpic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngInnerFpic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngInnerFpic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxViewing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicInPicSzRset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicInPicFrmColors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxesRstSizes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadFrontPicsTxts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyleNone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoHomeBrw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoBackBrw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadRandCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextBckgColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextfnt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsideTxtViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsideTxtCloser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moreoptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrmCloser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moreoptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimVideoScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPanelsOFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPanelsOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrmChangerLoader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameWidthLChange
        '
        Me.FrameWidthLChange.BackColor = System.Drawing.Color.Black
        Me.FrameWidthLChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameWidthLChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrameWidthLChange.Image = My.Resources.Resources.arrows_north_east
        Me.FrameWidthLChange.Location = New System.Drawing.Point(42, 288)
        Me.FrameWidthLChange.Name = "FrameWidthLChange"
        Me.FrameWidthLChange.Size = New System.Drawing.Size(16, 16)
        Me.FrameWidthLChange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrameWidthLChange.TabIndex = 1915
        Me.FrameWidthLChange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrameWidthLChange, "Resize Width (-)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar El Tamaño del Ancho (-).")
        '
        'PopOutPicRbtn
        '
        Me.PopOutPicRbtn.AutoSize = True
        Me.PopOutPicRbtn.BackColor = System.Drawing.Color.Black
        Me.PopOutPicRbtn.Checked = True
        Me.PopOutPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutPicRbtn.FlatAppearance.BorderSize = 0
        Me.PopOutPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutPicRbtn.ForeColor = System.Drawing.Color.White
        Me.PopOutPicRbtn.Location = New System.Drawing.Point(15, 96)
        Me.PopOutPicRbtn.Name = "PopOutPicRbtn"
        Me.PopOutPicRbtn.Size = New System.Drawing.Size(102, 17)
        Me.PopOutPicRbtn.TabIndex = 2
        Me.PopOutPicRbtn.TabStop = True
        Me.PopOutPicRbtn.Text = "Pop Out Pictures"
        Me.ToolTip1.SetToolTip(Me.PopOutPicRbtn, "Configure the Pop-Out Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configu" & _
        "rar las Fotografías Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutPicRbtn.UseVisualStyleBackColor = False
        '
        'ExtPicRbtn
        '
        Me.ExtPicRbtn.AutoSize = True
        Me.ExtPicRbtn.BackColor = System.Drawing.Color.Black
        Me.ExtPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtPicRbtn.FlatAppearance.BorderSize = 0
        Me.ExtPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtPicRbtn.ForeColor = System.Drawing.Color.White
        Me.ExtPicRbtn.Location = New System.Drawing.Point(15, 128)
        Me.ExtPicRbtn.Name = "ExtPicRbtn"
        Me.ExtPicRbtn.Size = New System.Drawing.Size(104, 17)
        Me.ExtPicRbtn.TabIndex = 1
        Me.ExtPicRbtn.Text = "External Pictures"
        Me.ToolTip1.SetToolTip(Me.ExtPicRbtn, "Configure the External Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Con" & _
        "figurar las Fotografías Externas y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Monitor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ExtPicRbtn.UseVisualStyleBackColor = False
        '
        'MainPicRbtn
        '
        Me.MainPicRbtn.AutoSize = True
        Me.MainPicRbtn.BackColor = System.Drawing.Color.Black
        Me.MainPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainPicRbtn.FlatAppearance.BorderSize = 0
        Me.MainPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicRbtn.ForeColor = System.Drawing.Color.White
        Me.MainPicRbtn.Location = New System.Drawing.Point(15, 80)
        Me.MainPicRbtn.Name = "MainPicRbtn"
        Me.MainPicRbtn.Size = New System.Drawing.Size(89, 17)
        Me.MainPicRbtn.TabIndex = 0
        Me.MainPicRbtn.Text = "Main Pictures"
        Me.ToolTip1.SetToolTip(Me.MainPicRbtn, "Configure Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configurar " & _
        "la Fotografía en el Controlador Principal.")
        Me.MainPicRbtn.UseVisualStyleBackColor = False
        '
        'FrameTopChange
        '
        Me.FrameTopChange.BackColor = System.Drawing.Color.Black
        Me.FrameTopChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameTopChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrameTopChange.Image = My.Resources.Resources.arrow_up
        Me.FrameTopChange.Location = New System.Drawing.Point(63, 269)
        Me.FrameTopChange.Name = "FrameTopChange"
        Me.FrameTopChange.Size = New System.Drawing.Size(16, 16)
        Me.FrameTopChange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrameTopChange.TabIndex = 1916
        Me.FrameTopChange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrameTopChange, "Resize Top." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar El Tamaño de Arriba.")
        '
        'FrameWidthRChange
        '
        Me.FrameWidthRChange.BackColor = System.Drawing.Color.Black
        Me.FrameWidthRChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameWidthRChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrameWidthRChange.Image = My.Resources.Resources.arrows_south_west
        Me.FrameWidthRChange.Location = New System.Drawing.Point(84, 288)
        Me.FrameWidthRChange.Name = "FrameWidthRChange"
        Me.FrameWidthRChange.Size = New System.Drawing.Size(16, 16)
        Me.FrameWidthRChange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrameWidthRChange.TabIndex = 1917
        Me.FrameWidthRChange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrameWidthRChange, "Resize Width (+)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar El Tamaño del Ancho (+)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrameBottomChange
        '
        Me.FrameBottomChange.BackColor = System.Drawing.Color.Black
        Me.FrameBottomChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameBottomChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrameBottomChange.Image = My.Resources.Resources.arrow_down
        Me.FrameBottomChange.Location = New System.Drawing.Point(63, 307)
        Me.FrameBottomChange.Name = "FrameBottomChange"
        Me.FrameBottomChange.Size = New System.Drawing.Size(16, 16)
        Me.FrameBottomChange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrameBottomChange.TabIndex = 1918
        Me.FrameBottomChange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrameBottomChange, "Resize Bottom." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar El Tamaño de Abajo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ChngPoPoutTxt
        '
        Me.ChngPoPoutTxt.ForeColor = System.Drawing.Color.DarkRed
        Me.ChngPoPoutTxt.Location = New System.Drawing.Point(12, 299)
        Me.ChngPoPoutTxt.Name = "ChngPoPoutTxt"
        Me.ChngPoPoutTxt.Size = New System.Drawing.Size(116, 20)
        Me.ChngPoPoutTxt.TabIndex = 1919
        Me.ToolTip1.SetToolTip(Me.ChngPoPoutTxt, "Enter Text for Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto a Cambiarle al Texto Saltante .")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 1920
        Me.Label1.Text = "CATEGORY FRAME NO.:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Maroon
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 15)
        Me.Label2.TabIndex = 1921
        Me.Label2.Text = "       EDIT POP OUT TEXTS     "
        '
        'PicCloser
        '
        Me.PicCloser.BackColor = System.Drawing.Color.Black
        Me.PicCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCloser.Image = My.Resources.Resources.cancel
        Me.PicCloser.Location = New System.Drawing.Point(63, 288)
        Me.PicCloser.Name = "PicCloser"
        Me.PicCloser.Size = New System.Drawing.Size(16, 16)
        Me.PicCloser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCloser.TabIndex = 1923
        Me.PicCloser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCloser, "Close Selected Picture Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Marco de Fotografía seleccionado.")
        '
        'PicOption
        '
        Me.PicOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicOption.ForeColor = System.Drawing.Color.Maroon
        Me.PicOption.Location = New System.Drawing.Point(119, 11)
        Me.PicOption.MaxLength = 2
        Me.PicOption.Name = "PicOption"
        Me.PicOption.Size = New System.Drawing.Size(17, 17)
        Me.PicOption.TabIndex = 1924
        Me.PicOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicOption, "Enter Picture Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de Fotografía a Cambiar.")
        '
        'TxtOption
        '
        Me.TxtOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOption.ForeColor = System.Drawing.Color.Maroon
        Me.TxtOption.Location = New System.Drawing.Point(100, 279)
        Me.TxtOption.MaxLength = 2
        Me.TxtOption.Name = "TxtOption"
        Me.TxtOption.Size = New System.Drawing.Size(18, 18)
        Me.TxtOption.TabIndex = 1925
        Me.TxtOption.Text = "1"
        Me.TxtOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtOption, "Enter Text Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Texto Saltante a Cambiar.")
        '
        'TxtCloser
        '
        Me.TxtCloser.BackColor = System.Drawing.Color.Black
        Me.TxtCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtCloser.Image = My.Resources.Resources.lightbulb
        Me.TxtCloser.Location = New System.Drawing.Point(121, 288)
        Me.TxtCloser.Name = "TxtCloser"
        Me.TxtCloser.Size = New System.Drawing.Size(8, 8)
        Me.TxtCloser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TxtCloser.TabIndex = 1924
        Me.TxtCloser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtCloser, "View Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar Texto Seleccionado.")
        '
        'MainControlRbtn
        '
        Me.MainControlRbtn.AutoSize = True
        Me.MainControlRbtn.BackColor = System.Drawing.Color.Black
        Me.MainControlRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainControlRbtn.FlatAppearance.BorderSize = 0
        Me.MainControlRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainControlRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainControlRbtn.ForeColor = System.Drawing.Color.White
        Me.MainControlRbtn.Location = New System.Drawing.Point(15, 46)
        Me.MainControlRbtn.Name = "MainControlRbtn"
        Me.MainControlRbtn.Size = New System.Drawing.Size(98, 17)
        Me.MainControlRbtn.TabIndex = 1929
        Me.MainControlRbtn.Text = "Main Controller"
        Me.ToolTip1.SetToolTip(Me.MainControlRbtn, "Configure Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configurar " & _
        "la Fotografía en el Controlador Principal.")
        Me.MainControlRbtn.UseVisualStyleBackColor = False
        '
        'MainPlayListsRbtn
        '
        Me.MainPlayListsRbtn.AutoSize = True
        Me.MainPlayListsRbtn.BackColor = System.Drawing.Color.Black
        Me.MainPlayListsRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainPlayListsRbtn.FlatAppearance.BorderSize = 0
        Me.MainPlayListsRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPlayListsRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPlayListsRbtn.ForeColor = System.Drawing.Color.White
        Me.MainPlayListsRbtn.Location = New System.Drawing.Point(15, 63)
        Me.MainPlayListsRbtn.Name = "MainPlayListsRbtn"
        Me.MainPlayListsRbtn.Size = New System.Drawing.Size(101, 17)
        Me.MainPlayListsRbtn.TabIndex = 1930
        Me.MainPlayListsRbtn.Text = "Players Playlists"
        Me.ToolTip1.SetToolTip(Me.MainPlayListsRbtn, "ConfigurePlaylists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configurar lo" & _
        "s Listados de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciones de los Reproductores.")
        Me.MainPlayListsRbtn.UseVisualStyleBackColor = False
        '
        'ResizeIFrameInc
        '
        Me.ResizeIFrameInc.AutoSize = True
        Me.ResizeIFrameInc.BackColor = System.Drawing.Color.Black
        Me.ResizeIFrameInc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFrameInc.FlatAppearance.BorderSize = 0
        Me.ResizeIFrameInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFrameInc.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFrameInc.ForeColor = System.Drawing.Color.White
        Me.ResizeIFrameInc.Location = New System.Drawing.Point(21, 127)
        Me.ResizeIFrameInc.Name = "ResizeIFrameInc"
        Me.ResizeIFrameInc.Size = New System.Drawing.Size(52, 15)
        Me.ResizeIFrameInc.TabIndex = 1932
        Me.ResizeIFrameInc.Text = "Increase"
        Me.ResizeIFrameInc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.ResizeIFrameInc, "Increase Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Incrementar Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFrameInc.UseVisualStyleBackColor = False
        '
        'ResizeIFrameReduc
        '
        Me.ResizeIFrameReduc.AutoSize = True
        Me.ResizeIFrameReduc.BackColor = System.Drawing.Color.Black
        Me.ResizeIFrameReduc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFrameReduc.FlatAppearance.BorderSize = 0
        Me.ResizeIFrameReduc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFrameReduc.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFrameReduc.ForeColor = System.Drawing.Color.White
        Me.ResizeIFrameReduc.Location = New System.Drawing.Point(21, 143)
        Me.ResizeIFrameReduc.Name = "ResizeIFrameReduc"
        Me.ResizeIFrameReduc.Size = New System.Drawing.Size(55, 15)
        Me.ResizeIFrameReduc.TabIndex = 1933
        Me.ResizeIFrameReduc.Text = "Decrease"
        Me.ResizeIFrameReduc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ResizeIFrameReduc, "Decrease Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disminuir Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFrameReduc.UseVisualStyleBackColor = False
        '
        'PicOptionColor
        '
        Me.PicOptionColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicOptionColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicOptionColor.ForeColor = System.Drawing.Color.Maroon
        Me.PicOptionColor.Location = New System.Drawing.Point(118, 181)
        Me.PicOptionColor.MaxLength = 2
        Me.PicOptionColor.Name = "PicOptionColor"
        Me.PicOptionColor.Size = New System.Drawing.Size(15, 18)
        Me.PicOptionColor.TabIndex = 1938
        Me.PicOptionColor.Text = "1"
        Me.PicOptionColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicOptionColor, "Enter a Picture Frame Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de Fotografía.")
        '
        'ChngInnerFrmClrs
        '
        Me.ChngInnerFrmClrs.BackColor = System.Drawing.Color.Transparent
        Me.ChngInnerFrmClrs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngInnerFrmClrs.Image = My.Resources.Resources.palette
        Me.ChngInnerFrmClrs.Location = New System.Drawing.Point(60, 230)
        Me.ChngInnerFrmClrs.Name = "ChngInnerFrmClrs"
        Me.ChngInnerFrmClrs.Size = New System.Drawing.Size(9, 9)
        Me.ChngInnerFrmClrs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngInnerFrmClrs.TabIndex = 1939
        Me.ChngInnerFrmClrs.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngInnerFrmClrs, "Change the Frames Borders Color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Camb" & _
        "iar el Color de los bordes del Cuadro.")
        '
        'None
        '
        Me.None.AutoSize = True
        Me.None.BackColor = System.Drawing.Color.Black
        Me.None.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.None.FlatAppearance.BorderSize = 0
        Me.None.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.None.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.None.ForeColor = System.Drawing.Color.White
        Me.None.Location = New System.Drawing.Point(15, 30)
        Me.None.Name = "None"
        Me.None.Size = New System.Drawing.Size(49, 17)
        Me.None.TabIndex = 1943
        Me.None.Text = "None"
        Me.ToolTip1.SetToolTip(Me.None, "No Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ninguna Opción.")
        Me.None.UseVisualStyleBackColor = False
        '
        'PopOutTxtRbtn
        '
        Me.PopOutTxtRbtn.AutoSize = True
        Me.PopOutTxtRbtn.BackColor = System.Drawing.Color.Black
        Me.PopOutTxtRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutTxtRbtn.FlatAppearance.BorderSize = 0
        Me.PopOutTxtRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutTxtRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutTxtRbtn.ForeColor = System.Drawing.Color.White
        Me.PopOutTxtRbtn.Location = New System.Drawing.Point(15, 112)
        Me.PopOutTxtRbtn.Name = "PopOutTxtRbtn"
        Me.PopOutTxtRbtn.Size = New System.Drawing.Size(87, 17)
        Me.PopOutTxtRbtn.TabIndex = 1944
        Me.PopOutTxtRbtn.Text = "Pop Out Texts"
        Me.ToolTip1.SetToolTip(Me.PopOutTxtRbtn, "Configure the Pop Out Texts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configurar " & _
        "los Textos Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutTxtRbtn.UseVisualStyleBackColor = False
        '
        'MusicCue
        '
        Me.MusicCue.AutoSize = True
        Me.MusicCue.BackColor = System.Drawing.Color.Black
        Me.MusicCue.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MusicCue.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MusicCue.FlatAppearance.BorderSize = 0
        Me.MusicCue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MusicCue.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MusicCue.ForeColor = System.Drawing.Color.White
        Me.MusicCue.Location = New System.Drawing.Point(42, 543)
        Me.MusicCue.Name = "MusicCue"
        Me.MusicCue.Size = New System.Drawing.Size(72, 17)
        Me.MusicCue.TabIndex = 1945
        Me.MusicCue.Text = "Music Cue"
        Me.ToolTip1.SetToolTip(Me.MusicCue, resources.GetString("MusicCue.ToolTip"))
        Me.MusicCue.UseVisualStyleBackColor = False
        '
        'SelCue
        '
        Me.SelCue.BackColor = System.Drawing.Color.Black
        Me.SelCue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelCue.Image = My.Resources.Resources.music_beam
        Me.SelCue.Location = New System.Drawing.Point(30, 545)
        Me.SelCue.Name = "SelCue"
        Me.SelCue.Size = New System.Drawing.Size(12, 12)
        Me.SelCue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SelCue.TabIndex = 1946
        Me.SelCue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SelCue, "Cue a selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar una selección para escuchar.")
        '
        'MainPlayersViewRbtn
        '
        Me.MainPlayersViewRbtn.AutoSize = True
        Me.MainPlayersViewRbtn.BackColor = System.Drawing.Color.Black
        Me.MainPlayersViewRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainPlayersViewRbtn.FlatAppearance.BorderSize = 0
        Me.MainPlayersViewRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPlayersViewRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPlayersViewRbtn.ForeColor = System.Drawing.Color.White
        Me.MainPlayersViewRbtn.Location = New System.Drawing.Point(14, 201)
        Me.MainPlayersViewRbtn.Name = "MainPlayersViewRbtn"
        Me.MainPlayersViewRbtn.Size = New System.Drawing.Size(120, 17)
        Me.MainPlayersViewRbtn.TabIndex = 1947
        Me.MainPlayersViewRbtn.Text = "Resize Players Video"
        Me.ToolTip1.SetToolTip(Me.MainPlayersViewRbtn, resources.GetString("MainPlayersViewRbtn.ToolTip"))
        Me.MainPlayersViewRbtn.UseVisualStyleBackColor = False
        '
        'chngPopTextColor
        '
        Me.chngPopTextColor.BackColor = System.Drawing.Color.Black
        Me.chngPopTextColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextColor.Image = My.Resources.Resources.palette
        Me.chngPopTextColor.Location = New System.Drawing.Point(38, 282)
        Me.chngPopTextColor.Name = "chngPopTextColor"
        Me.chngPopTextColor.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextColor.TabIndex = 1948
        Me.chngPopTextColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextColor, "Change the Fore Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto Saltante.")
        '
        'chngPopTextfnt
        '
        Me.chngPopTextfnt.BackColor = System.Drawing.Color.Black
        Me.chngPopTextfnt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextfnt.Image = My.Resources.Resources.font
        Me.chngPopTextfnt.Location = New System.Drawing.Point(26, 282)
        Me.chngPopTextfnt.Name = "chngPopTextfnt"
        Me.chngPopTextfnt.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextfnt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextfnt.TabIndex = 1949
        Me.chngPopTextfnt.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextfnt, "Change the Font of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del Texto Saltante.")
        '
        'chngPopTextBckgColor
        '
        Me.chngPopTextBckgColor.BackColor = System.Drawing.Color.Black
        Me.chngPopTextBckgColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextBckgColor.Image = My.Resources.Resources.palette
        Me.chngPopTextBckgColor.Location = New System.Drawing.Point(50, 282)
        Me.chngPopTextBckgColor.Name = "chngPopTextBckgColor"
        Me.chngPopTextBckgColor.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextBckgColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextBckgColor.TabIndex = 1950
        Me.chngPopTextBckgColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextBckgColor, "Change the Background Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Trasfondo del Texto Saltante.")
        '
        'chngInnerFpic1
        '
        Me.chngInnerFpic1.BackColor = System.Drawing.Color.Black
        Me.chngInnerFpic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngInnerFpic1.Image = My.Resources.Resources.picture
        Me.chngInnerFpic1.Location = New System.Drawing.Point(120, 210)
        Me.chngInnerFpic1.Name = "chngInnerFpic1"
        Me.chngInnerFpic1.Size = New System.Drawing.Size(11, 7)
        Me.chngInnerFpic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngInnerFpic1.TabIndex = 1951
        Me.chngInnerFpic1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngInnerFpic1, "Add a Picture to the Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una F" & _
        "otografía al Borde del Cuadro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'chngInnerFpic2
        '
        Me.chngInnerFpic2.BackColor = System.Drawing.Color.Black
        Me.chngInnerFpic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngInnerFpic2.Image = My.Resources.Resources.picture
        Me.chngInnerFpic2.Location = New System.Drawing.Point(108, 218)
        Me.chngInnerFpic2.Name = "chngInnerFpic2"
        Me.chngInnerFpic2.Size = New System.Drawing.Size(24, 7)
        Me.chngInnerFpic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngInnerFpic2.TabIndex = 1952
        Me.chngInnerFpic2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngInnerFpic2, "Add a Picture to the Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una F" & _
        "otografía al Borde del Cuadro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'chngInnerFpic4
        '
        Me.chngInnerFpic4.BackColor = System.Drawing.Color.Black
        Me.chngInnerFpic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngInnerFpic4.Image = My.Resources.Resources.picture
        Me.chngInnerFpic4.Location = New System.Drawing.Point(108, 201)
        Me.chngInnerFpic4.Name = "chngInnerFpic4"
        Me.chngInnerFpic4.Size = New System.Drawing.Size(24, 7)
        Me.chngInnerFpic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngInnerFpic4.TabIndex = 1954
        Me.chngInnerFpic4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngInnerFpic4, "Add a Picture to the Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una F" & _
        "otografía al Borde del Cuadro.")
        '
        'chngInnerFpic3
        '
        Me.chngInnerFpic3.BackColor = System.Drawing.Color.Black
        Me.chngInnerFpic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngInnerFpic3.Image = My.Resources.Resources.picture
        Me.chngInnerFpic3.Location = New System.Drawing.Point(108, 210)
        Me.chngInnerFpic3.Name = "chngInnerFpic3"
        Me.chngInnerFpic3.Size = New System.Drawing.Size(11, 7)
        Me.chngInnerFpic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngInnerFpic3.TabIndex = 1953
        Me.chngInnerFpic3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngInnerFpic3, "Add a Picture to the Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una F" & _
        "otografía al Borde del Cuadro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StopFrmResizing
        '
        Me.StopFrmResizing.AutoSize = True
        Me.StopFrmResizing.BackColor = System.Drawing.Color.Black
        Me.StopFrmResizing.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StopFrmResizing.FlatAppearance.BorderSize = 0
        Me.StopFrmResizing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopFrmResizing.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopFrmResizing.ForeColor = System.Drawing.Color.White
        Me.StopFrmResizing.Location = New System.Drawing.Point(87, 143)
        Me.StopFrmResizing.Name = "StopFrmResizing"
        Me.StopFrmResizing.Size = New System.Drawing.Size(42, 15)
        Me.StopFrmResizing.TabIndex = 1955
        Me.StopFrmResizing.Text = "None"
        Me.StopFrmResizing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.StopFrmResizing, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.StopFrmResizing.UseVisualStyleBackColor = False
        '
        'VideoPicToggle
        '
        Me.VideoPicToggle.AutoSize = True
        Me.VideoPicToggle.BackColor = System.Drawing.Color.Black
        Me.VideoPicToggle.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VideoPicToggle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoPicToggle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoPicToggle.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoPicToggle.ForeColor = System.Drawing.Color.White
        Me.VideoPicToggle.Location = New System.Drawing.Point(21, 397)
        Me.VideoPicToggle.Name = "VideoPicToggle"
        Me.VideoPicToggle.Size = New System.Drawing.Size(94, 30)
        Me.VideoPicToggle.TabIndex = 1961
        Me.VideoPicToggle.Text = "Frames 9 -16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Video Screen "
        Me.ToolTip1.SetToolTip(Me.VideoPicToggle, "Toggle Screens between the Video and Picture Design Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inte" & _
        "rcambiar los Panoramas entre los Marcos de Video y Fotografías.")
        Me.VideoPicToggle.UseVisualStyleBackColor = False
        '
        'FlashPicRbtn
        '
        Me.FlashPicRbtn.AutoSize = True
        Me.FlashPicRbtn.BackColor = System.Drawing.Color.Black
        Me.FlashPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FlashPicRbtn.FlatAppearance.BorderSize = 0
        Me.FlashPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlashPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlashPicRbtn.ForeColor = System.Drawing.Color.White
        Me.FlashPicRbtn.Location = New System.Drawing.Point(14, 243)
        Me.FlashPicRbtn.Name = "FlashPicRbtn"
        Me.FlashPicRbtn.Size = New System.Drawing.Size(81, 17)
        Me.FlashPicRbtn.TabIndex = 1963
        Me.FlashPicRbtn.Text = "Flash Frame"
        Me.ToolTip1.SetToolTip(Me.FlashPicRbtn, "Configure the Flash Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configurar " & _
        "el Marco del Objeto Flash." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FlashPicRbtn.UseVisualStyleBackColor = False
        '
        'RandSize
        '
        Me.RandSize.BackColor = System.Drawing.Color.YellowGreen
        Me.RandSize.BackgroundImage = My.Resources.Resources.bullet_add_1
        Me.RandSize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandSize.FlatAppearance.BorderSize = 0
        Me.RandSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandSize.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandSize.Location = New System.Drawing.Point(39, 54)
        Me.RandSize.Name = "RandSize"
        Me.RandSize.Size = New System.Drawing.Size(10, 10)
        Me.RandSize.TabIndex = 1964
        Me.ToolTip1.SetToolTip(Me.RandSize, "Resize all Frames randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al azar " & _
        "los tamaños de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandSize.UseVisualStyleBackColor = False
        '
        'RandLocation
        '
        Me.RandLocation.BackColor = System.Drawing.Color.YellowGreen
        Me.RandLocation.BackgroundImage = My.Resources.Resources.bullet_add_2
        Me.RandLocation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandLocation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandLocation.FlatAppearance.BorderSize = 0
        Me.RandLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandLocation.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandLocation.Location = New System.Drawing.Point(39, 66)
        Me.RandLocation.Name = "RandLocation"
        Me.RandLocation.Size = New System.Drawing.Size(10, 10)
        Me.RandLocation.TabIndex = 1967
        Me.ToolTip1.SetToolTip(Me.RandLocation, "Locate all Frames randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Localizar al azar" & _
        " todos los Marcos de las Fotografías.")
        Me.RandLocation.UseVisualStyleBackColor = False
        '
        'RandHeights
        '
        Me.RandHeights.BackColor = System.Drawing.Color.YellowGreen
        Me.RandHeights.BackgroundImage = My.Resources.Resources.bullet_add_2
        Me.RandHeights.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandHeights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandHeights.FlatAppearance.BorderSize = 0
        Me.RandHeights.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandHeights.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandHeights.Location = New System.Drawing.Point(39, 90)
        Me.RandHeights.Name = "RandHeights"
        Me.RandHeights.Size = New System.Drawing.Size(10, 10)
        Me.RandHeights.TabIndex = 1971
        Me.ToolTip1.SetToolTip(Me.RandHeights, "Resize all Frames heights randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al a" & _
        "zar las alturas de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías.")
        Me.RandHeights.UseVisualStyleBackColor = False
        '
        'RandWidhts
        '
        Me.RandWidhts.BackColor = System.Drawing.Color.YellowGreen
        Me.RandWidhts.BackgroundImage = My.Resources.Resources.bullet_add_1
        Me.RandWidhts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandWidhts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandWidhts.FlatAppearance.BorderSize = 0
        Me.RandWidhts.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandWidhts.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandWidhts.Location = New System.Drawing.Point(39, 78)
        Me.RandWidhts.Name = "RandWidhts"
        Me.RandWidhts.Size = New System.Drawing.Size(10, 10)
        Me.RandWidhts.TabIndex = 1969
        Me.ToolTip1.SetToolTip(Me.RandWidhts, "Resize all Frames widths randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al azar" & _
        " los anchos de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandWidhts.UseVisualStyleBackColor = False
        '
        'PicClos
        '
        Me.PicClos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicClos.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicClos.ForeColor = System.Drawing.Color.Maroon
        Me.PicClos.Location = New System.Drawing.Point(76, 141)
        Me.PicClos.MaxLength = 2
        Me.PicClos.Name = "PicClos"
        Me.PicClos.Size = New System.Drawing.Size(18, 18)
        Me.PicClos.TabIndex = 1925
        Me.PicClos.Text = "1"
        Me.PicClos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicClos, "Enter the Pictures in Picture Frame to change the Background Color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Entrar el Número del Marco de Imagen en Imagen a cambiarle el " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color del Trasfondo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureBoxViewing
        '
        Me.PictureBoxViewing.BackColor = System.Drawing.Color.Black
        Me.PictureBoxViewing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxViewing.Image = My.Resources.Resources.lightbulb
        Me.PictureBoxViewing.Location = New System.Drawing.Point(111, 144)
        Me.PictureBoxViewing.Name = "PictureBoxViewing"
        Me.PictureBoxViewing.Size = New System.Drawing.Size(10, 12)
        Me.PictureBoxViewing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxViewing.TabIndex = 1924
        Me.PictureBoxViewing.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxViewing, "View Selected Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar Cuadro Seleccionado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ViewAllPicinPics
        '
        Me.ViewAllPicinPics.AutoSize = True
        Me.ViewAllPicinPics.BackColor = System.Drawing.Color.Black
        Me.ViewAllPicinPics.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ViewAllPicinPics.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ViewAllPicinPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAllPicinPics.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAllPicinPics.ForeColor = System.Drawing.Color.White
        Me.ViewAllPicinPics.Location = New System.Drawing.Point(19, 29)
        Me.ViewAllPicinPics.Name = "ViewAllPicinPics"
        Me.ViewAllPicinPics.Size = New System.Drawing.Size(86, 30)
        Me.ViewAllPicinPics.TabIndex = 1962
        Me.ViewAllPicinPics.Text = "View / Hide     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inner Frames"
        Me.ToolTip1.SetToolTip(Me.ViewAllPicinPics, "View all 50 Pictures in Picture Frames.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar l" & _
        "os 50 Marcos de Imagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en Imagen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewAllPicinPics.UseVisualStyleBackColor = False
        '
        'PicInPicSzRset
        '
        Me.PicInPicSzRset.BackColor = System.Drawing.Color.Black
        Me.PicInPicSzRset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicInPicSzRset.Image = My.Resources.Resources.bullet_add_2
        Me.PicInPicSzRset.Location = New System.Drawing.Point(84, 89)
        Me.PicInPicSzRset.Name = "PicInPicSzRset"
        Me.PicInPicSzRset.Size = New System.Drawing.Size(8, 8)
        Me.PicInPicSzRset.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicInPicSzRset.TabIndex = 1963
        Me.PicInPicSzRset.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicInPicSzRset, "Reset the Pictures in Picture Frames sizes to their orginal mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Re" & _
        "setear el tamaño de los Cuadros de Imagen en Imagen a su" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tamaño original.")
        '
        'ClickToHideFrms
        '
        Me.ClickToHideFrms.AutoSize = True
        Me.ClickToHideFrms.BackColor = System.Drawing.Color.Black
        Me.ClickToHideFrms.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClickToHideFrms.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ClickToHideFrms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClickToHideFrms.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickToHideFrms.ForeColor = System.Drawing.Color.White
        Me.ClickToHideFrms.Location = New System.Drawing.Point(19, 56)
        Me.ClickToHideFrms.Name = "ClickToHideFrms"
        Me.ClickToHideFrms.Size = New System.Drawing.Size(99, 30)
        Me.ClickToHideFrms.TabIndex = 1965
        Me.ClickToHideFrms.Text = "Hide by clicking  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the Frames"
        Me.ToolTip1.SetToolTip(Me.ClickToHideFrms, "Hide Pictures in Picture Frames by clicking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on them.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocula" & _
        "r los 50 Marcos de Imagen en Imagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cliqueando encima de ellos.")
        Me.ClickToHideFrms.UseVisualStyleBackColor = False
        '
        'PicInPicFrmColors
        '
        Me.PicInPicFrmColors.BackColor = System.Drawing.Color.Black
        Me.PicInPicFrmColors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicInPicFrmColors.Image = My.Resources.Resources.palette
        Me.PicInPicFrmColors.Location = New System.Drawing.Point(20, 144)
        Me.PicInPicFrmColors.Name = "PicInPicFrmColors"
        Me.PicInPicFrmColors.Size = New System.Drawing.Size(11, 11)
        Me.PicInPicFrmColors.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicInPicFrmColors.TabIndex = 1951
        Me.PicInPicFrmColors.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicInPicFrmColors, "Change the Background Color of Pictures in Picture Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Cambiar el Color del Trasfondo de los Cuadros de Imagen en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Imagen.")
        '
        'PicBoxesRstSizes
        '
        Me.PicBoxesRstSizes.BackColor = System.Drawing.Color.Black
        Me.PicBoxesRstSizes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxesRstSizes.Image = My.Resources.Resources.bullet_add_2
        Me.PicBoxesRstSizes.Location = New System.Drawing.Point(77, 54)
        Me.PicBoxesRstSizes.Name = "PicBoxesRstSizes"
        Me.PicBoxesRstSizes.Size = New System.Drawing.Size(9, 9)
        Me.PicBoxesRstSizes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxesRstSizes.TabIndex = 1967
        Me.PicBoxesRstSizes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBoxesRstSizes, "Reset the Pictures Frames sizes to their orginal mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Re" & _
        "setear el tamaño de los Marcos a su tamaño original.")
        '
        'LineEffects
        '
        Me.LineEffects.AutoSize = True
        Me.LineEffects.BackColor = System.Drawing.Color.Black
        Me.LineEffects.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineEffects.FlatAppearance.BorderSize = 0
        Me.LineEffects.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LineEffects.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineEffects.ForeColor = System.Drawing.Color.White
        Me.LineEffects.Location = New System.Drawing.Point(16, 463)
        Me.LineEffects.Name = "LineEffects"
        Me.LineEffects.Size = New System.Drawing.Size(98, 17)
        Me.LineEffects.TabIndex = 2006
        Me.LineEffects.Text = "  Line Effects         "
        Me.ToolTip1.SetToolTip(Me.LineEffects, "Use Line Effects." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar el Efectos de Línea." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LineEffects.UseVisualStyleBackColor = False
        '
        'ScenTxtChng2
        '
        Me.ScenTxtChng2.BackColor = System.Drawing.Color.White
        Me.ScenTxtChng2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScenTxtChng2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScenTxtChng2.ForeColor = System.Drawing.Color.Black
        Me.ScenTxtChng2.Location = New System.Drawing.Point(94, 480)
        Me.ScenTxtChng2.MaxLength = 5
        Me.ScenTxtChng2.Name = "ScenTxtChng2"
        Me.ScenTxtChng2.Size = New System.Drawing.Size(30, 18)
        Me.ScenTxtChng2.TabIndex = 2004
        Me.ScenTxtChng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.ScenTxtChng2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar " & _
        "la sequencia de Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FadeOutEffect
        '
        Me.FadeOutEffect.AutoSize = True
        Me.FadeOutEffect.BackColor = System.Drawing.Color.Black
        Me.FadeOutEffect.FlatAppearance.BorderSize = 0
        Me.FadeOutEffect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FadeOutEffect.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FadeOutEffect.ForeColor = System.Drawing.Color.White
        Me.FadeOutEffect.Location = New System.Drawing.Point(23, 447)
        Me.FadeOutEffect.Name = "FadeOutEffect"
        Me.FadeOutEffect.Size = New System.Drawing.Size(93, 17)
        Me.FadeOutEffect.TabIndex = 2003
        Me.FadeOutEffect.Text = "Fade Out Effect"
        Me.ToolTip1.SetToolTip(Me.FadeOutEffect, "Use Fade Out Effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar el Efecto " & _
        "de Desvanecer.")
        Me.FadeOutEffect.UseVisualStyleBackColor = False
        '
        'ChangeFrameSize
        '
        Me.ChangeFrameSize.AutoSize = True
        Me.ChangeFrameSize.BackColor = System.Drawing.Color.Black
        Me.ChangeFrameSize.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChangeFrameSize.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ChangeFrameSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangeFrameSize.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeFrameSize.ForeColor = System.Drawing.Color.White
        Me.ChangeFrameSize.Location = New System.Drawing.Point(20, 84)
        Me.ChangeFrameSize.Name = "ChangeFrameSize"
        Me.ChangeFrameSize.Size = New System.Drawing.Size(86, 17)
        Me.ChangeFrameSize.TabIndex = 1967
        Me.ChangeFrameSize.Text = "Change Size    "
        Me.ToolTip1.SetToolTip(Me.ChangeFrameSize, "Change Pictures in Picture Frames Size.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el T" & _
        "amaño de los Cuadros Internos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ChangeFrameSize.UseVisualStyleBackColor = False
        '
        'LoadFrontPicsTxts
        '
        Me.LoadFrontPicsTxts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadFrontPicsTxts.BackColor = System.Drawing.Color.Black
        Me.LoadFrontPicsTxts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadFrontPicsTxts.Image = My.Resources.Resources.photo_album
        Me.LoadFrontPicsTxts.Location = New System.Drawing.Point(108, 39)
        Me.LoadFrontPicsTxts.Name = "LoadFrontPicsTxts"
        Me.LoadFrontPicsTxts.Size = New System.Drawing.Size(10, 10)
        Me.LoadFrontPicsTxts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadFrontPicsTxts.TabIndex = 1968
        Me.LoadFrontPicsTxts.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadFrontPicsTxts, "Load the Covers extra pictures and texts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar " & _
        "los suplementos de fotografías  y textos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para la Portada.")
        '
        'Reuse
        '
        Me.Reuse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reuse.BackColor = System.Drawing.Color.Black
        Me.Reuse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Reuse.Image = My.Resources.Resources.page_white_world
        Me.Reuse.Location = New System.Drawing.Point(105, 66)
        Me.Reuse.Name = "Reuse"
        Me.Reuse.Size = New System.Drawing.Size(9, 9)
        Me.Reuse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Reuse.TabIndex = 1977
        Me.Reuse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Reuse, "Reuse the Picture and Texts Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reusar los" & _
        " Cuadros de las fotografías  y de los Textos.")
        '
        'WidgetPicRbtn
        '
        Me.WidgetPicRbtn.AutoSize = True
        Me.WidgetPicRbtn.BackColor = System.Drawing.Color.Black
        Me.WidgetPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WidgetPicRbtn.FlatAppearance.BorderSize = 0
        Me.WidgetPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgetPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgetPicRbtn.ForeColor = System.Drawing.Color.White
        Me.WidgetPicRbtn.Location = New System.Drawing.Point(15, 160)
        Me.WidgetPicRbtn.Name = "WidgetPicRbtn"
        Me.WidgetPicRbtn.Size = New System.Drawing.Size(93, 17)
        Me.WidgetPicRbtn.TabIndex = 1983
        Me.WidgetPicRbtn.Text = "Widgets - Apps"
        Me.ToolTip1.SetToolTip(Me.WidgetPicRbtn, "Configure the Widgets or Applications." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configu" & _
        "rar los Widgets o las Aplicaciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgetPicRbtn.UseVisualStyleBackColor = False
        '
        'CollageTPicRbtn
        '
        Me.CollageTPicRbtn.AutoSize = True
        Me.CollageTPicRbtn.BackColor = System.Drawing.Color.Black
        Me.CollageTPicRbtn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CollageTPicRbtn.FlatAppearance.BorderSize = 0
        Me.CollageTPicRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageTPicRbtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageTPicRbtn.ForeColor = System.Drawing.Color.White
        Me.CollageTPicRbtn.Location = New System.Drawing.Point(15, 144)
        Me.CollageTPicRbtn.Name = "CollageTPicRbtn"
        Me.CollageTPicRbtn.Size = New System.Drawing.Size(110, 17)
        Me.CollageTPicRbtn.TabIndex = 1984
        Me.CollageTPicRbtn.Text = "Collage Templates"
        Me.ToolTip1.SetToolTip(Me.CollageTPicRbtn, "Configure the Collage Templates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configura" & _
        "r las Plantillas de los Colages." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageTPicRbtn.UseVisualStyleBackColor = False
        '
        'PicOption2
        '
        Me.PicOption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicOption2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicOption2.ForeColor = System.Drawing.Color.Maroon
        Me.PicOption2.Location = New System.Drawing.Point(119, 178)
        Me.PicOption2.MaxLength = 2
        Me.PicOption2.Name = "PicOption2"
        Me.PicOption2.Size = New System.Drawing.Size(17, 17)
        Me.PicOption2.TabIndex = 1969
        Me.PicOption2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicOption2, "Enter Picture Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de Fotografía a Cambiar.")
        '
        'MoveVideoScrn
        '
        Me.MoveVideoScrn.AutoSize = True
        Me.MoveVideoScrn.BackColor = System.Drawing.Color.Black
        Me.MoveVideoScrn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MoveVideoScrn.FlatAppearance.BorderSize = 0
        Me.MoveVideoScrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveVideoScrn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveVideoScrn.ForeColor = System.Drawing.Color.White
        Me.MoveVideoScrn.Location = New System.Drawing.Point(14, 215)
        Me.MoveVideoScrn.Name = "MoveVideoScrn"
        Me.MoveVideoScrn.Size = New System.Drawing.Size(113, 30)
        Me.MoveVideoScrn.TabIndex = 1970
        Me.MoveVideoScrn.Text = "Move Video Screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the Controller"
        Me.ToolTip1.SetToolTip(Me.MoveVideoScrn, resources.GetString("MoveVideoScrn.ToolTip"))
        Me.MoveVideoScrn.UseVisualStyleBackColor = False
        '
        'PicStyle1
        '
        Me.PicStyle1.BackColor = System.Drawing.Color.Black
        Me.PicStyle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle1.Image = My.Resources.Resources.application_view_tile
        Me.PicStyle1.Location = New System.Drawing.Point(45, 217)
        Me.PicStyle1.Name = "PicStyle1"
        Me.PicStyle1.Size = New System.Drawing.Size(8, 8)
        Me.PicStyle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle1.TabIndex = 2008
        Me.PicStyle1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle1, "Change Picture to Stretch Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar " & _
        "la Fotografía a Modo Estirada.")
        '
        'PicStyle2
        '
        Me.PicStyle2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicStyle2.BackColor = System.Drawing.Color.Black
        Me.PicStyle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle2.Image = My.Resources.Resources.application_side_list
        Me.PicStyle2.Location = New System.Drawing.Point(24, 217)
        Me.PicStyle2.Name = "PicStyle2"
        Me.PicStyle2.Size = New System.Drawing.Size(8, 8)
        Me.PicStyle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle2.TabIndex = 2009
        Me.PicStyle2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle2, "Change to Picture to Center Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar" & _
        " la Fotografía a Modo Centralizada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicStyle4
        '
        Me.PicStyle4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicStyle4.BackColor = System.Drawing.Color.Black
        Me.PicStyle4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle4.Image = My.Resources.Resources.application_side_contract
        Me.PicStyle4.Location = New System.Drawing.Point(14, 217)
        Me.PicStyle4.Name = "PicStyle4"
        Me.PicStyle4.Size = New System.Drawing.Size(8, 8)
        Me.PicStyle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle4.TabIndex = 2011
        Me.PicStyle4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle4, "Change to Picture to Tile Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar l" & _
        "a Fotografía a Modo Adorno." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicStyle3
        '
        Me.PicStyle3.BackColor = System.Drawing.Color.Black
        Me.PicStyle3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle3.Image = My.Resources.Resources.application_side_expand
        Me.PicStyle3.Location = New System.Drawing.Point(35, 217)
        Me.PicStyle3.Name = "PicStyle3"
        Me.PicStyle3.Size = New System.Drawing.Size(8, 8)
        Me.PicStyle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle3.TabIndex = 2010
        Me.PicStyle3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle3, "Change to Picture to Zoom Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar" & _
        " la Fotografía a Modo de Enfoque." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'BorderStyle2
        '
        Me.BorderStyle2.BackColor = System.Drawing.Color.Black
        Me.BorderStyle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyle2.Image = My.Resources.Resources.bullet_add_2
        Me.BorderStyle2.Location = New System.Drawing.Point(61, 217)
        Me.BorderStyle2.Name = "BorderStyle2"
        Me.BorderStyle2.Size = New System.Drawing.Size(8, 8)
        Me.BorderStyle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderStyle2.TabIndex = 2013
        Me.BorderStyle2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyle2, "Change Picture Frame to Line Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar e" & _
        "l Cuadro de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Lineal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'BorderStyle1
        '
        Me.BorderStyle1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BorderStyle1.BackColor = System.Drawing.Color.Black
        Me.BorderStyle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyle1.Image = My.Resources.Resources.bullet_add_1
        Me.BorderStyle1.Location = New System.Drawing.Point(71, 217)
        Me.BorderStyle1.Name = "BorderStyle1"
        Me.BorderStyle1.Size = New System.Drawing.Size(8, 8)
        Me.BorderStyle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderStyle1.TabIndex = 2012
        Me.BorderStyle1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyle1, "Change Picture Frame to 3D Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar e" & _
        "l Cuadro de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo 3 Dimensional.")
        '
        'BorderStyleNone
        '
        Me.BorderStyleNone.BackColor = System.Drawing.Color.Black
        Me.BorderStyleNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyleNone.Image = My.Resources.Resources.cancel
        Me.BorderStyleNone.Location = New System.Drawing.Point(81, 217)
        Me.BorderStyleNone.Name = "BorderStyleNone"
        Me.BorderStyleNone.Size = New System.Drawing.Size(8, 8)
        Me.BorderStyleNone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderStyleNone.TabIndex = 2014
        Me.BorderStyleNone.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyleNone, "Change Picture Frame to Normal Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar e" & _
        "l Cuadro de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Normal.")
        '
        'PopOutWebInt
        '
        Me.PopOutWebInt.AutoSize = True
        Me.PopOutWebInt.BackColor = System.Drawing.Color.Black
        Me.PopOutWebInt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PopOutWebInt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutWebInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutWebInt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutWebInt.ForeColor = System.Drawing.Color.White
        Me.PopOutWebInt.Location = New System.Drawing.Point(21, 342)
        Me.PopOutWebInt.Name = "PopOutWebInt"
        Me.PopOutWebInt.Size = New System.Drawing.Size(94, 30)
        Me.PopOutWebInt.TabIndex = 1963
        Me.PopOutWebInt.Text = "Cover Frame     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Web Browser"
        Me.ToolTip1.SetToolTip(Me.PopOutWebInt, resources.GetString("PopOutWebInt.ToolTip"))
        Me.PopOutWebInt.UseVisualStyleBackColor = False
        '
        'PopOutVideoInt
        '
        Me.PopOutVideoInt.AutoSize = True
        Me.PopOutVideoInt.BackColor = System.Drawing.Color.Black
        Me.PopOutVideoInt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PopOutVideoInt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutVideoInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutVideoInt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutVideoInt.ForeColor = System.Drawing.Color.White
        Me.PopOutVideoInt.Location = New System.Drawing.Point(21, 369)
        Me.PopOutVideoInt.Name = "PopOutVideoInt"
        Me.PopOutVideoInt.Size = New System.Drawing.Size(94, 30)
        Me.PopOutVideoInt.TabIndex = 1964
        Me.PopOutVideoInt.Text = "Cover Frame     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Video Screen "
        Me.ToolTip1.SetToolTip(Me.PopOutVideoInt, "Toggle Screen between the Video Screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Cover Picture Design Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interca" & _
        "mbiar el Panorama entre el Video y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Fotografía del Cuadro 1 ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutVideoInt.UseVisualStyleBackColor = False
        '
        'GoHomeBrw
        '
        Me.GoHomeBrw.BackColor = System.Drawing.Color.Black
        Me.GoHomeBrw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoHomeBrw.Image = My.Resources.Resources.application_home
        Me.GoHomeBrw.Location = New System.Drawing.Point(120, 348)
        Me.GoHomeBrw.Name = "GoHomeBrw"
        Me.GoHomeBrw.Size = New System.Drawing.Size(8, 8)
        Me.GoHomeBrw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GoHomeBrw.TabIndex = 2015
        Me.GoHomeBrw.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GoHomeBrw, "Go to the Home page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir a la Página de " & _
        "Inicio guardada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GoBackBrw
        '
        Me.GoBackBrw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GoBackBrw.BackColor = System.Drawing.Color.Black
        Me.GoBackBrw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoBackBrw.Image = My.Resources.Resources.arrow_left
        Me.GoBackBrw.Location = New System.Drawing.Point(120, 357)
        Me.GoBackBrw.Name = "GoBackBrw"
        Me.GoBackBrw.Size = New System.Drawing.Size(8, 8)
        Me.GoBackBrw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GoBackBrw.TabIndex = 2014
        Me.GoBackBrw.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GoBackBrw, "Go back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir hacia atrás.")
        '
        'drwlines
        '
        Me.drwlines.AutoSize = True
        Me.drwlines.BackColor = System.Drawing.Color.Black
        Me.drwlines.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.drwlines.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.drwlines.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.drwlines.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drwlines.ForeColor = System.Drawing.Color.White
        Me.drwlines.Location = New System.Drawing.Point(25, 522)
        Me.drwlines.Name = "drwlines"
        Me.drwlines.Size = New System.Drawing.Size(88, 17)
        Me.drwlines.TabIndex = 1969
        Me.drwlines.Text = "Draw - Write   "
        Me.ToolTip1.SetToolTip(Me.drwlines, resources.GetString("drwlines.ToolTip"))
        Me.drwlines.UseVisualStyleBackColor = False
        '
        'TxtViewer
        '
        Me.TxtViewer.BackColor = System.Drawing.Color.Black
        Me.TxtViewer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtViewer.Image = My.Resources.Resources.lightbulb_off
        Me.TxtViewer.Location = New System.Drawing.Point(121, 279)
        Me.TxtViewer.Name = "TxtViewer"
        Me.TxtViewer.Size = New System.Drawing.Size(8, 8)
        Me.TxtViewer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TxtViewer.TabIndex = 1951
        Me.TxtViewer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtViewer, "Hide Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar Texto Seleccionado.")
        '
        'PictureBoxHider
        '
        Me.PictureBoxHider.BackColor = System.Drawing.Color.Black
        Me.PictureBoxHider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxHider.Image = My.Resources.Resources.lightbulb_off
        Me.PictureBoxHider.Location = New System.Drawing.Point(99, 144)
        Me.PictureBoxHider.Name = "PictureBoxHider"
        Me.PictureBoxHider.Size = New System.Drawing.Size(10, 12)
        Me.PictureBoxHider.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHider.TabIndex = 1969
        Me.PictureBoxHider.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxHider, "Hide Selected Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Cuadro Seleccionado.")
        '
        'LoadRandCreate
        '
        Me.LoadRandCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadRandCreate.BackColor = System.Drawing.Color.Black
        Me.LoadRandCreate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadRandCreate.Image = My.Resources.Resources.magicwand
        Me.LoadRandCreate.Location = New System.Drawing.Point(105, 54)
        Me.LoadRandCreate.Name = "LoadRandCreate"
        Me.LoadRandCreate.Size = New System.Drawing.Size(9, 9)
        Me.LoadRandCreate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadRandCreate.TabIndex = 2015
        Me.LoadRandCreate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadRandCreate, "Load the Pop Out Picture Frames Templates Changer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar " & _
        "el Cambiador de Plantillas para los " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Marcos de las Fotografías Saltantes.")
        '
        'ChngPoPoutTxt2
        '
        Me.ChngPoPoutTxt2.ForeColor = System.Drawing.Color.DarkRed
        Me.ChngPoPoutTxt2.Location = New System.Drawing.Point(14, 201)
        Me.ChngPoPoutTxt2.Name = "ChngPoPoutTxt2"
        Me.ChngPoPoutTxt2.Size = New System.Drawing.Size(116, 20)
        Me.ChngPoPoutTxt2.TabIndex = 2010
        Me.ToolTip1.SetToolTip(Me.ChngPoPoutTxt2, "Enter Text for Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto a Cambiarle al Texto Saltante .")
        '
        'TxtOption2
        '
        Me.TxtOption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtOption2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOption2.ForeColor = System.Drawing.Color.Maroon
        Me.TxtOption2.Location = New System.Drawing.Point(101, 180)
        Me.TxtOption2.MaxLength = 2
        Me.TxtOption2.Name = "TxtOption2"
        Me.TxtOption2.Size = New System.Drawing.Size(18, 18)
        Me.TxtOption2.TabIndex = 2012
        Me.TxtOption2.Text = "1"
        Me.TxtOption2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtOption2, "Enter Text Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Texto Saltante a Cambiar.")
        '
        'chngPopTextBckgColor2
        '
        Me.chngPopTextBckgColor2.BackColor = System.Drawing.Color.Black
        Me.chngPopTextBckgColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextBckgColor2.Image = My.Resources.Resources.palette
        Me.chngPopTextBckgColor2.Location = New System.Drawing.Point(52, 183)
        Me.chngPopTextBckgColor2.Name = "chngPopTextBckgColor2"
        Me.chngPopTextBckgColor2.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextBckgColor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextBckgColor2.TabIndex = 2015
        Me.chngPopTextBckgColor2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextBckgColor2, "Change the Background Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Trasfondo del Texto Saltante.")
        '
        'chngPopTextColor2
        '
        Me.chngPopTextColor2.BackColor = System.Drawing.Color.Black
        Me.chngPopTextColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextColor2.Image = My.Resources.Resources.palette
        Me.chngPopTextColor2.Location = New System.Drawing.Point(40, 183)
        Me.chngPopTextColor2.Name = "chngPopTextColor2"
        Me.chngPopTextColor2.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextColor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextColor2.TabIndex = 2013
        Me.chngPopTextColor2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextColor2, "Change the Fore Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto Saltante.")
        '
        'chngPopTextfnt2
        '
        Me.chngPopTextfnt2.BackColor = System.Drawing.Color.Black
        Me.chngPopTextfnt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextfnt2.Image = My.Resources.Resources.font
        Me.chngPopTextfnt2.Location = New System.Drawing.Point(28, 183)
        Me.chngPopTextfnt2.Name = "chngPopTextfnt2"
        Me.chngPopTextfnt2.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextfnt2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextfnt2.TabIndex = 2014
        Me.chngPopTextfnt2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextfnt2, "Change the Font of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del Texto Saltante.")
        '
        'InsideTxtViewer
        '
        Me.InsideTxtViewer.BackColor = System.Drawing.Color.Black
        Me.InsideTxtViewer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InsideTxtViewer.Image = My.Resources.Resources.lightbulb
        Me.InsideTxtViewer.Location = New System.Drawing.Point(121, 190)
        Me.InsideTxtViewer.Name = "InsideTxtViewer"
        Me.InsideTxtViewer.Size = New System.Drawing.Size(8, 8)
        Me.InsideTxtViewer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InsideTxtViewer.TabIndex = 2020
        Me.InsideTxtViewer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.InsideTxtViewer, "View Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar Texto Seleccionado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'InsideTxtCloser
        '
        Me.InsideTxtCloser.BackColor = System.Drawing.Color.Black
        Me.InsideTxtCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InsideTxtCloser.Image = My.Resources.Resources.lightbulb_off
        Me.InsideTxtCloser.Location = New System.Drawing.Point(121, 181)
        Me.InsideTxtCloser.Name = "InsideTxtCloser"
        Me.InsideTxtCloser.Size = New System.Drawing.Size(8, 8)
        Me.InsideTxtCloser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InsideTxtCloser.TabIndex = 2019
        Me.InsideTxtCloser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.InsideTxtCloser, "Hide Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar Texto Seleccionado.")
        '
        'AutomfrmColor
        '
        Me.AutomfrmColor.AutoSize = True
        Me.AutomfrmColor.BackColor = System.Drawing.Color.Black
        Me.AutomfrmColor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutomfrmColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AutomfrmColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutomfrmColor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutomfrmColor.ForeColor = System.Drawing.Color.White
        Me.AutomfrmColor.Location = New System.Drawing.Point(78, 244)
        Me.AutomfrmColor.Name = "AutomfrmColor"
        Me.AutomfrmColor.Size = New System.Drawing.Size(12, 11)
        Me.AutomfrmColor.TabIndex = 2020
        Me.ToolTip1.SetToolTip(Me.AutomfrmColor, "Change all Frames Color randomly automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "every 10 seconds.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el" & _
        " Color de los Cuadros al azar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automáticamente cada 10 segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AutomfrmColor.UseVisualStyleBackColor = False
        '
        'AllSimultaneousFrmClr
        '
        Me.AllSimultaneousFrmClr.AutoSize = True
        Me.AllSimultaneousFrmClr.BackColor = System.Drawing.Color.Black
        Me.AllSimultaneousFrmClr.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllSimultaneousFrmClr.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AllSimultaneousFrmClr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllSimultaneousFrmClr.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllSimultaneousFrmClr.ForeColor = System.Drawing.Color.White
        Me.AllSimultaneousFrmClr.Location = New System.Drawing.Point(120, 230)
        Me.AllSimultaneousFrmClr.Name = "AllSimultaneousFrmClr"
        Me.AllSimultaneousFrmClr.Size = New System.Drawing.Size(12, 11)
        Me.AllSimultaneousFrmClr.TabIndex = 2027
        Me.ToolTip1.SetToolTip(Me.AllSimultaneousFrmClr, "Change all Frames Colors simultaneously.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el" & _
        " Color de todos los Cuadros simultáneamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AllSimultaneousFrmClr.UseVisualStyleBackColor = False
        '
        'AllSimultaneousFrmClr2
        '
        Me.AllSimultaneousFrmClr2.AutoSize = True
        Me.AllSimultaneousFrmClr2.BackColor = System.Drawing.Color.Black
        Me.AllSimultaneousFrmClr2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllSimultaneousFrmClr2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AllSimultaneousFrmClr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllSimultaneousFrmClr2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllSimultaneousFrmClr2.ForeColor = System.Drawing.Color.White
        Me.AllSimultaneousFrmClr2.Location = New System.Drawing.Point(14, 183)
        Me.AllSimultaneousFrmClr2.Name = "AllSimultaneousFrmClr2"
        Me.AllSimultaneousFrmClr2.Size = New System.Drawing.Size(12, 11)
        Me.AllSimultaneousFrmClr2.TabIndex = 2028
        Me.ToolTip1.SetToolTip(Me.AllSimultaneousFrmClr2, "Change all inside Cover Texts Colors randomly " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatically every 10  seconds.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Cambiar el Color de todos los Textos internos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Portada al azar automáticamente cada 10 segundos.")
        Me.AllSimultaneousFrmClr2.UseVisualStyleBackColor = False
        '
        'AllSimultaneousFrmClr3
        '
        Me.AllSimultaneousFrmClr3.AutoSize = True
        Me.AllSimultaneousFrmClr3.BackColor = System.Drawing.Color.Black
        Me.AllSimultaneousFrmClr3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllSimultaneousFrmClr3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AllSimultaneousFrmClr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllSimultaneousFrmClr3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllSimultaneousFrmClr3.ForeColor = System.Drawing.Color.White
        Me.AllSimultaneousFrmClr3.Location = New System.Drawing.Point(12, 282)
        Me.AllSimultaneousFrmClr3.Name = "AllSimultaneousFrmClr3"
        Me.AllSimultaneousFrmClr3.Size = New System.Drawing.Size(12, 11)
        Me.AllSimultaneousFrmClr3.TabIndex = 2029
        Me.ToolTip1.SetToolTip(Me.AllSimultaneousFrmClr3, "Change all Pop Out Texts Colors automatically randomly " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "every 10  seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el" & _
        " Color de todos los Textos Saltantes al azar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automáticamente cada 10 segundos.")
        Me.AllSimultaneousFrmClr3.UseVisualStyleBackColor = False
        '
        'moreoptions
        '
        Me.moreoptions.BackColor = System.Drawing.Color.Black
        Me.moreoptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.moreoptions.Image = My.Resources.Resources.arrow_right
        Me.moreoptions.Location = New System.Drawing.Point(65, 227)
        Me.moreoptions.Name = "moreoptions"
        Me.moreoptions.Size = New System.Drawing.Size(12, 12)
        Me.moreoptions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moreoptions.TabIndex = 1947
        Me.moreoptions.TabStop = False
        Me.ToolTip1.SetToolTip(Me.moreoptions, "Click for more Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para mas Opciones.")
        '
        'FrmCloser
        '
        Me.FrmCloser.BackColor = System.Drawing.Color.Black
        Me.FrmCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrmCloser.Image = My.Resources.Resources.power_off
        Me.FrmCloser.Location = New System.Drawing.Point(65, 242)
        Me.FrmCloser.Name = "FrmCloser"
        Me.FrmCloser.Size = New System.Drawing.Size(13, 13)
        Me.FrmCloser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrmCloser.TabIndex = 1973
        Me.FrmCloser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrmCloser, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        '
        'MinimzwWidg
        '
        Me.MinimzwWidg.BackColor = System.Drawing.Color.Black
        Me.MinimzwWidg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimzwWidg.Image = My.Resources.Resources.minus
        Me.MinimzwWidg.Location = New System.Drawing.Point(65, 581)
        Me.MinimzwWidg.Name = "MinimzwWidg"
        Me.MinimzwWidg.Size = New System.Drawing.Size(13, 13)
        Me.MinimzwWidg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimzwWidg.TabIndex = 1941
        Me.MinimzwWidg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimzwWidg, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'moreoptions2
        '
        Me.moreoptions2.BackColor = System.Drawing.Color.Black
        Me.moreoptions2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.moreoptions2.Image = My.Resources.Resources.arrow_left
        Me.moreoptions2.Location = New System.Drawing.Point(65, 566)
        Me.moreoptions2.Name = "moreoptions2"
        Me.moreoptions2.Size = New System.Drawing.Size(12, 12)
        Me.moreoptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moreoptions2.TabIndex = 1981
        Me.moreoptions2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.moreoptions2, "Click for opcions compact mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para modo compacto de opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MinimVideoScreen
        '
        Me.MinimVideoScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MinimVideoScreen.BackColor = System.Drawing.Color.Black
        Me.MinimVideoScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimVideoScreen.Image = My.Resources.Resources.minus
        Me.MinimVideoScreen.Location = New System.Drawing.Point(55, 229)
        Me.MinimVideoScreen.Name = "MinimVideoScreen"
        Me.MinimVideoScreen.Size = New System.Drawing.Size(8, 8)
        Me.MinimVideoScreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimVideoScreen.TabIndex = 1982
        Me.MinimVideoScreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimVideoScreen, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'CPanelsOFF
        '
        Me.CPanelsOFF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPanelsOFF.BackColor = System.Drawing.Color.Black
        Me.CPanelsOFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPanelsOFF.Image = My.Resources.Resources.lightbulb_off
        Me.CPanelsOFF.Location = New System.Drawing.Point(65, 182)
        Me.CPanelsOFF.Name = "CPanelsOFF"
        Me.CPanelsOFF.Size = New System.Drawing.Size(8, 8)
        Me.CPanelsOFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CPanelsOFF.TabIndex = 2030
        Me.CPanelsOFF.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CPanelsOFF, "Hide the Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Marcos de los Cuadros de las Fotografías.")
        '
        'CPanelsOn
        '
        Me.CPanelsOn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPanelsOn.BackColor = System.Drawing.Color.Black
        Me.CPanelsOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPanelsOn.Image = My.Resources.Resources.lightbulb
        Me.CPanelsOn.Location = New System.Drawing.Point(65, 190)
        Me.CPanelsOn.Name = "CPanelsOn"
        Me.CPanelsOn.Size = New System.Drawing.Size(8, 8)
        Me.CPanelsOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CPanelsOn.TabIndex = 2031
        Me.CPanelsOn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CPanelsOn, "View the Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los" & _
        " Marcos de los Cuadros de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrmChangerLoader
        '
        Me.FrmChangerLoader.BackColor = System.Drawing.Color.Black
        Me.FrmChangerLoader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrmChangerLoader.Image = My.Resources.Resources.hand_point
        Me.FrmChangerLoader.Location = New System.Drawing.Point(108, 88)
        Me.FrmChangerLoader.Name = "FrmChangerLoader"
        Me.FrmChangerLoader.Size = New System.Drawing.Size(10, 10)
        Me.FrmChangerLoader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrmChangerLoader.TabIndex = 2029
        Me.FrmChangerLoader.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrmChangerLoader, "Load the Picture Frames Size Changer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar " & _
        "el Cambiador de los Tamaños de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Fotografías.")
        '
        'AllwTransp
        '
        Me.AllwTransp.AutoSize = True
        Me.AllwTransp.BackColor = System.Drawing.Color.Black
        Me.AllwTransp.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllwTransp.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AllwTransp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllwTransp.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllwTransp.ForeColor = System.Drawing.Color.White
        Me.AllwTransp.Location = New System.Drawing.Point(20, 101)
        Me.AllwTransp.Name = "AllwTransp"
        Me.AllwTransp.Size = New System.Drawing.Size(86, 17)
        Me.AllwTransp.TabIndex = 2030
        Me.AllwTransp.Text = "Transparency"
        Me.AllwTransp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AllwTransp, "Activate Transparency on the 50 Inner Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Act" & _
        "ivar Transparencia en los 50 Marcos de Imagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en Imagen.")
        Me.AllwTransp.UseVisualStyleBackColor = False
        '
        'ResizeIFramesAll
        '
        Me.ResizeIFramesAll.AutoSize = True
        Me.ResizeIFramesAll.BackColor = System.Drawing.Color.Black
        Me.ResizeIFramesAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResizeIFramesAll.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFramesAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFramesAll.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFramesAll.ForeColor = System.Drawing.Color.White
        Me.ResizeIFramesAll.Location = New System.Drawing.Point(86, 129)
        Me.ResizeIFramesAll.Name = "ResizeIFramesAll"
        Me.ResizeIFramesAll.Size = New System.Drawing.Size(12, 11)
        Me.ResizeIFramesAll.TabIndex = 2037
        Me.ToolTip1.SetToolTip(Me.ResizeIFramesAll, "Apply Increase or Decrease to all Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Aplicar el Incremento o Disminución en todos los Bordes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Marcos de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFramesAll.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Maroon
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(5, 179)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 15)
        Me.Label19.TabIndex = 1968
        Me.Label19.Text = "CATEGORY FRAME NO.:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 220)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 14)
        Me.Label20.TabIndex = 1971
        Me.Label20.Text = "└"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.MoveVideoScrn)
        Me.GroupBox1.Controls.Add(Me.MainPicRbtn)
        Me.GroupBox1.Controls.Add(Me.PicOption2)
        Me.GroupBox1.Controls.Add(Me.CollageTPicRbtn)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.PicCloser)
        Me.GroupBox1.Controls.Add(Me.ExtPicRbtn)
        Me.GroupBox1.Controls.Add(Me.FrameWidthLChange)
        Me.GroupBox1.Controls.Add(Me.WidgetPicRbtn)
        Me.GroupBox1.Controls.Add(Me.FrameTopChange)
        Me.GroupBox1.Controls.Add(Me.PopOutPicRbtn)
        Me.GroupBox1.Controls.Add(Me.FrameWidthRChange)
        Me.GroupBox1.Controls.Add(Me.PicOption)
        Me.GroupBox1.Controls.Add(Me.FrameBottomChange)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MainPlayersViewRbtn)
        Me.GroupBox1.Controls.Add(Me.MainControlRbtn)
        Me.GroupBox1.Controls.Add(Me.FlashPicRbtn)
        Me.GroupBox1.Controls.Add(Me.None)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.PopOutTxtRbtn)
        Me.GroupBox1.Controls.Add(Me.MainPlayListsRbtn)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(141, 336)
        Me.GroupBox1.TabIndex = 1947
        Me.GroupBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(14, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 12)
        Me.Label13.TabIndex = 2034
        Me.Label13.Text = "Frms Auto Color:"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox7.Controls.Add(Me.AllwTransp)
        Me.GroupBox7.Controls.Add(Me.FrmChangerLoader)
        Me.GroupBox7.Controls.Add(Me.PicInPicSzRset)
        Me.GroupBox7.Controls.Add(Me.MinimVideoScreen)
        Me.GroupBox7.Controls.Add(Me.moreoptions)
        Me.GroupBox7.Controls.Add(Me.AllSimultaneousFrmClr2)
        Me.GroupBox7.Controls.Add(Me.FrmCloser)
        Me.GroupBox7.Controls.Add(Me.InsideTxtViewer)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.InsideTxtCloser)
        Me.GroupBox7.Controls.Add(Me.PictureBoxHider)
        Me.GroupBox7.Controls.Add(Me.LoadFrontPicsTxts)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.ChangeFrameSize)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.PicInPicFrmColors)
        Me.GroupBox7.Controls.Add(Me.ClickToHideFrms)
        Me.GroupBox7.Controls.Add(Me.ChngPoPoutTxt2)
        Me.GroupBox7.Controls.Add(Me.ViewAllPicinPics)
        Me.GroupBox7.Controls.Add(Me.TxtOption2)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.PicClos)
        Me.GroupBox7.Controls.Add(Me.chngPopTextBckgColor2)
        Me.GroupBox7.Controls.Add(Me.PictureBoxViewing)
        Me.GroupBox7.Controls.Add(Me.chngPopTextfnt2)
        Me.GroupBox7.Controls.Add(Me.chngPopTextColor2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(4, 344)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(141, 268)
        Me.GroupBox7.TabIndex = 1980
        Me.GroupBox7.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(34, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 12)
        Me.Label16.TabIndex = 2019
        Me.Label16.Text = "Frm No.:  "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Maroon
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(11, 123)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 15)
        Me.Label24.TabIndex = 1970
        Me.Label24.Text = "INSIDE FRAMES OPTIONS"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Maroon
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(10, 163)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 15)
        Me.Label22.TabIndex = 2017
        Me.Label22.Text = "EDIT INSIDE COVER TEXTS"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(64, 183)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 12)
        Me.Label21.TabIndex = 2016
        Me.Label21.Text = "Text No.:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Maroon
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(10, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 15)
        Me.Label15.TabIndex = 1921
        Me.Label15.Text = "   COVER PAGE OPTIONS   "
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.ResizeIFramesAll)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.AutomfrmColor)
        Me.GroupBox2.Controls.Add(Me.CPanelsOn)
        Me.GroupBox2.Controls.Add(Me.CPanelsOFF)
        Me.GroupBox2.Controls.Add(Me.AllSimultaneousFrmClr3)
        Me.GroupBox2.Controls.Add(Me.moreoptions2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.MinimzwWidg)
        Me.GroupBox2.Controls.Add(Me.SelCue)
        Me.GroupBox2.Controls.Add(Me.drwlines)
        Me.GroupBox2.Controls.Add(Me.MusicCue)
        Me.GroupBox2.Controls.Add(Me.GoHomeBrw)
        Me.GroupBox2.Controls.Add(Me.AllSimultaneousFrmClr)
        Me.GroupBox2.Controls.Add(Me.GoBackBrw)
        Me.GroupBox2.Controls.Add(Me.PopOutVideoInt)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.PopOutWebInt)
        Me.GroupBox2.Controls.Add(Me.VideoPicToggle)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.chngInnerFpic3)
        Me.GroupBox2.Controls.Add(Me.chngInnerFpic4)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.chngInnerFpic2)
        Me.GroupBox2.Controls.Add(Me.chngInnerFpic1)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.BorderStyle1)
        Me.GroupBox2.Controls.Add(Me.TxtViewer)
        Me.GroupBox2.Controls.Add(Me.BorderStyle2)
        Me.GroupBox2.Controls.Add(Me.LoadRandCreate)
        Me.GroupBox2.Controls.Add(Me.BorderStyleNone)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ChngPoPoutTxt)
        Me.GroupBox2.Controls.Add(Me.TxtOption)
        Me.GroupBox2.Controls.Add(Me.PicStyle4)
        Me.GroupBox2.Controls.Add(Me.TxtCloser)
        Me.GroupBox2.Controls.Add(Me.chngPopTextColor)
        Me.GroupBox2.Controls.Add(Me.PicStyle1)
        Me.GroupBox2.Controls.Add(Me.chngPopTextfnt)
        Me.GroupBox2.Controls.Add(Me.PicStyle3)
        Me.GroupBox2.Controls.Add(Me.chngPopTextBckgColor)
        Me.GroupBox2.Controls.Add(Me.PicStyle2)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Reuse)
        Me.GroupBox2.Controls.Add(Me.LineEffects)
        Me.GroupBox2.Controls.Add(Me.ScenTxtChng2)
        Me.GroupBox2.Controls.Add(Me.FadeOutEffect)
        Me.GroupBox2.Controls.Add(Me.PicBoxesRstSizes)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ResizeIFrameInc)
        Me.GroupBox2.Controls.Add(Me.ResizeIFrameReduc)
        Me.GroupBox2.Controls.Add(Me.PicOptionColor)
        Me.GroupBox2.Controls.Add(Me.ChngInnerFrmClrs)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.RandHeights)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.RandWidhts)
        Me.GroupBox2.Controls.Add(Me.StopFrmResizing)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.RandSize)
        Me.GroupBox2.Controls.Add(Me.RandLocation)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(149, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(141, 608)
        Me.GroupBox2.TabIndex = 1979
        Me.GroupBox2.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(102, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 11)
        Me.Label30.TabIndex = 2038
        Me.Label30.Text = "All"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(72, 229)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 12)
        Me.Label26.TabIndex = 2036
        Me.Label26.Text = "On All Frms:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Silver
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(61, 201)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 2034
        Me.Label29.Text = "Frm Style:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(14, 229)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 12)
        Me.Label12.TabIndex = 2033
        Me.Label12.Text = "Frms Color:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(14, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 12)
        Me.Label5.TabIndex = 2032
        Me.Label5.Text = "Frm Borders:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Maroon
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(9, 503)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 15)
        Me.Label7.TabIndex = 2028
        Me.Label7.Text = " PICTURE FRAME ADD-INS"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(29, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 15)
        Me.Label18.TabIndex = 2026
        Me.Label18.Text = "Random Options"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(9, 430)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 15)
        Me.Label4.TabIndex = 2025
        Me.Label4.Text = "            FRAME EFFECTS          "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Maroon
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(9, 324)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 15)
        Me.Label6.TabIndex = 1962
        Me.Label6.Text = "    SWITCH SCREEN VIEWS "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Maroon
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 15)
        Me.Label3.TabIndex = 2024
        Me.Label3.Text = "         FRAMES OPTIONS         "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Maroon
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(7, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(126, 15)
        Me.Label28.TabIndex = 2023
        Me.Label28.Text = "  RESIZE FRAMES BORDERS "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(14, 201)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 12)
        Me.Label27.TabIndex = 2022
        Me.Label27.Text = "Frm Mode:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(76, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 12)
        Me.Label25.TabIndex = 2020
        Me.Label25.Text = "Frm No.:   "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(62, 282)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 12)
        Me.Label23.TabIndex = 2018
        Me.Label23.Text = "Text No.:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Maroon
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(7, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(127, 15)
        Me.Label14.TabIndex = 1978
        Me.Label14.Text = "POP OUT PICTURE FRAMES"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(48, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 1972
        Me.Label10.Text = "Heights"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(48, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 1970
        Me.Label11.Text = "Widths"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(49, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 1968
        Me.Label9.Text = "Locations"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(49, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 1966
        Me.Label8.Text = "Sizes"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(19, 483)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 2005
        Me.Label17.Text = "└ Effect Seconds:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'Timer11
        '
        Me.Timer11.Interval = 1000
        '
        'Timer12
        '
        Me.Timer12.Interval = 1000
        '
        'Timer13
        '
        Me.Timer13.Interval = 1000
        '
        'Timer14
        '
        Me.Timer14.Interval = 1000
        '
        'Timer15
        '
        Me.Timer15.Interval = 1000
        '
        'Timer16
        '
        Me.Timer16.Interval = 1000
        '
        'Timer17
        '
        Me.Timer17.Interval = 1000
        '
        'Timer18
        '
        Me.Timer18.Interval = 1000
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'Timer20
        '
        Me.Timer20.Interval = 1000
        '
        'Timer21
        '
        Me.Timer21.Interval = 1000
        '
        'Timer22
        '
        Me.Timer22.Interval = 1000
        '
        'Timer23
        '
        Me.Timer23.Interval = 1000
        '
        'Timer24
        '
        Me.Timer24.Interval = 1000
        '
        'Timer25
        '
        Me.Timer25.Interval = 1000
        '
        'Timer26
        '
        Me.Timer26.Interval = 1000
        '
        'Timer27
        '
        Me.Timer27.Interval = 1000
        '
        'Timer28
        '
        Me.Timer28.Interval = 1000
        '
        'Timer29
        '
        Me.Timer29.Interval = 1000
        '
        'Timer30
        '
        Me.Timer30.Interval = 1000
        '
        'Timer31
        '
        Me.Timer31.Interval = 1000
        '
        'Timer32
        '
        Me.Timer32.Interval = 1000
        '
        'Timer33
        '
        Me.Timer33.Interval = 1000
        '
        'Timer34
        '
        Me.Timer34.Interval = 1000
        '
        'Timer35
        '
        Me.Timer35.Interval = 1000
        '
        'Timer36
        '
        Me.Timer36.Interval = 1000
        '
        'Timer37
        '
        Me.Timer37.Interval = 1000
        '
        'Timer38
        '
        Me.Timer38.Interval = 1000
        '
        'Timer39
        '
        Me.Timer39.Interval = 1000
        '
        'PictureFrameSizer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(294, 616)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "PictureFrameSizer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COLLAGE FRAMES CONTROL"
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.FrameWidthLChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrameTopChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrameWidthRChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrameBottomChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCloser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCloser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngInnerFrmClrs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelCue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextfnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextBckgColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngInnerFpic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngInnerFpic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngInnerFpic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngInnerFpic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxViewing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicInPicSzRset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicInPicFrmColors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxesRstSizes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadFrontPicsTxts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyleNone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoHomeBrw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoBackBrw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtViewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadRandCreate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextBckgColor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextColor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextfnt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsideTxtViewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsideTxtCloser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moreoptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrmCloser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moreoptions2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimVideoScreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPanelsOFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPanelsOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrmChangerLoader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
