Partial Class Menu
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.rsbox = New System.Windows.Forms.Button()
        Me.lsbox = New System.Windows.Forms.Button()
        Me.DoorUnlock = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RemoteClose = New System.Windows.Forms.PictureBox()
        Me.ShowInfo = New System.Windows.Forms.Button()
        Me.MinimixeMenu = New System.Windows.Forms.Button()
        Me.HelpInstBox = New System.Windows.Forms.PictureBox()
        Me.MediaZneLoad = New System.Windows.Forms.PictureBox()
        Me.ViewControls = New System.Windows.Forms.PictureBox()
        Me.rstextInp = New System.Windows.Forms.TextBox()
        Me.lsTextInp = New System.Windows.Forms.TextBox()
        Me.FrontTextColor = New System.Windows.Forms.Button()
        Me.DoText = New System.Windows.Forms.PictureBox()
        Me.OpenFrontPresentation = New System.Windows.Forms.PictureBox()
        Me.CollageI = New System.Windows.Forms.CheckBox()
        Me.CollageII = New System.Windows.Forms.CheckBox()
        Me.punlock = New System.Windows.Forms.Button()
        Me.bunlock = New System.Windows.Forms.Button()
        Me.gunlock = New System.Windows.Forms.Button()
        Me.AccessCMdia = New System.Windows.Forms.PictureBox()
        Me.HelpLoad = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PlayerCntrl1Load = New System.Windows.Forms.PictureBox()
        Me.MenClose = New System.Windows.Forms.PictureBox()
        Me.FadeOutOpt = New System.Windows.Forms.CheckBox()
        Me.CollageWtext = New System.Windows.Forms.CheckBox()
        Me.CollageWVideo = New System.Windows.Forms.CheckBox()
        Me.CollageWweb = New System.Windows.Forms.CheckBox()
        Me.SelectionsTiming = New System.Windows.Forms.CheckBox()
        Me.SelTimeInput = New System.Windows.Forms.TextBox()
        Me.Ctext1 = New System.Windows.Forms.TextBox()
        Me.Ctext2 = New System.Windows.Forms.TextBox()
        Me.Ctext3 = New System.Windows.Forms.TextBox()
        Me.Ctext4 = New System.Windows.Forms.TextBox()
        Me.CtextColor1 = New System.Windows.Forms.Button()
        Me.CtextFont1 = New System.Windows.Forms.Button()
        Me.CtextFont2 = New System.Windows.Forms.Button()
        Me.CtextColor2 = New System.Windows.Forms.Button()
        Me.CtextFont4 = New System.Windows.Forms.Button()
        Me.CtextColor4 = New System.Windows.Forms.Button()
        Me.CtextFont3 = New System.Windows.Forms.Button()
        Me.CtextColor3 = New System.Windows.Forms.Button()
        Me.CtextFont8 = New System.Windows.Forms.Button()
        Me.CtextColor8 = New System.Windows.Forms.Button()
        Me.CtextFont7 = New System.Windows.Forms.Button()
        Me.CtextColor7 = New System.Windows.Forms.Button()
        Me.CtextFont6 = New System.Windows.Forms.Button()
        Me.CtextColor6 = New System.Windows.Forms.Button()
        Me.CtextFont5 = New System.Windows.Forms.Button()
        Me.CtextColor5 = New System.Windows.Forms.Button()
        Me.Ctext8 = New System.Windows.Forms.TextBox()
        Me.Ctext7 = New System.Windows.Forms.TextBox()
        Me.Ctext6 = New System.Windows.Forms.TextBox()
        Me.Ctext5 = New System.Windows.Forms.TextBox()
        Me.TimeLB = New System.Windows.Forms.Label()
        Me.StartFromVideo = New System.Windows.Forms.CheckBox()
        Me.PictureDrop = New System.Windows.Forms.ListBox()
        Me.PicSeladd1 = New System.Windows.Forms.Button()
        Me.FrameSelection = New System.Windows.Forms.TextBox()
        Me.SwitchToMainP = New System.Windows.Forms.Button()
        Me.SwitchToP1 = New System.Windows.Forms.Button()
        Me.playergrpcontrls = New System.Windows.Forms.GroupBox()
        Me.ElimNateAllSelec = New System.Windows.Forms.PictureBox()
        Me.srchnum = New System.Windows.Forms.TextBox()
        Me.RepeatCMPlayer = New System.Windows.Forms.PictureBox()
        Me.search = New System.Windows.Forms.TextBox()
        Me.playselec = New System.Windows.Forms.PictureBox()
        Me.Go = New System.Windows.Forms.Button()
        Me.saveplaylist1 = New System.Windows.Forms.PictureBox()
        Me.openplaylist1 = New System.Windows.Forms.PictureBox()
        Me.backselec1 = New System.Windows.Forms.PictureBox()
        Me.stopselec = New System.Windows.Forms.PictureBox()
        Me.RepeatCB1 = New System.Windows.Forms.CheckBox()
        Me.MuteCB1 = New System.Windows.Forms.CheckBox()
        Me.fowardselec1 = New System.Windows.Forms.PictureBox()
        Me.Seleclist = New System.Windows.Forms.PictureBox()
        Me.removeselec = New System.Windows.Forms.PictureBox()
        Me.Unpause = New System.Windows.Forms.PictureBox()
        Me.CheckBoxPly1AutVol = New System.Windows.Forms.CheckBox()
        Me.songsearcherup = New System.Windows.Forms.PictureBox()
        Me.SrchAutoPlay = New System.Windows.Forms.CheckBox()
        Me.ViewHideMainPlayer = New System.Windows.Forms.CheckBox()
        Me.ScreenPlayerCall = New System.Windows.Forms.CheckBox()
        Me.ExtToVidCollageChk = New System.Windows.Forms.CheckBox()
        Me.ReduceGroupFld = New System.Windows.Forms.Button()
        Me.backselec2 = New System.Windows.Forms.PictureBox()
        Me.Seleclist2 = New System.Windows.Forms.PictureBox()
        Me.stopselec2 = New System.Windows.Forms.PictureBox()
        Me.removeselec2 = New System.Windows.Forms.PictureBox()
        Me.fowardselec2 = New System.Windows.Forms.PictureBox()
        Me.playselec2 = New System.Windows.Forms.PictureBox()
        Me.NormalGrouper = New System.Windows.Forms.PictureBox()
        Me.ReduceGrpFld2 = New System.Windows.Forms.Button()
        Me.NormalGrouper2 = New System.Windows.Forms.PictureBox()
        Me.ActvRandomMP = New System.Windows.Forms.CheckBox()
        Me.RandmMPSelChk = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.rlab2 = New System.Windows.Forms.TextBox()
        Me.rlab1 = New System.Windows.Forms.TextBox()
        Me.addBgndChange = New System.Windows.Forms.CheckBox()
        Me.RdomPresentations = New System.Windows.Forms.CheckBox()
        Me.ExtendToPictures = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SelecMusicCol = New System.Windows.Forms.CheckBox()
        Me.CollageIII = New System.Windows.Forms.CheckBox()
        Me.YouCreateCol = New System.Windows.Forms.CheckBox()
        Me.VideosCollageLoad = New System.Windows.Forms.Button()
        Me.CollagePatterns = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FilesAdd = New System.Windows.Forms.Button()
        Me.FilesCollage = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox88 = New System.Windows.Forms.GroupBox()
        Me.Label959 = New System.Windows.Forms.Label()
        Me.PicturePreview1 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ActvSmartCollage = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.randomItems = New System.Windows.Forms.CheckBox()
        Me.Label831 = New System.Windows.Forms.Label()
        Me.Label889 = New System.Windows.Forms.Label()
        Me.ViewAllControls = New System.Windows.Forms.Button()
        Me.HideAllControls = New System.Windows.Forms.Button()
        Me.ViewHideLists = New System.Windows.Forms.CheckBox()
        Me.ViewHidePlayers = New System.Windows.Forms.CheckBox()
        Me.ViewAllFrontPictures = New System.Windows.Forms.PictureBox()
        Me.PicContrlsIcon = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RndmJunkGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.playergrpcontrls2 = New System.Windows.Forms.GroupBox()
        Me.ElimNateAllSelec2 = New System.Windows.Forms.PictureBox()
        Me.RepeatCB2 = New System.Windows.Forms.CheckBox()
        Me.MuteCB2 = New System.Windows.Forms.CheckBox()
        Me.srchnum2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPly2AutVol = New System.Windows.Forms.CheckBox()
        Me.RepeatMPlayer = New System.Windows.Forms.PictureBox()
        Me.Go2 = New System.Windows.Forms.Button()
        Me.search2 = New System.Windows.Forms.TextBox()
        Me.songsearcherup2 = New System.Windows.Forms.PictureBox()
        Me.srchautoplay2 = New System.Windows.Forms.CheckBox()
        Me.Unpause2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ViewHideMainNav = New System.Windows.Forms.CheckBox()
        Me.ScreenBrowserCall = New System.Windows.Forms.CheckBox()
        Me.ExtendWebColChk = New System.Windows.Forms.CheckBox()
        Me.GotoWebPage = New System.Windows.Forms.Button()
        Me.mainWebNavtxt = New System.Windows.Forms.TextBox()
        Me.Label585 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.ViewESBorder = New System.Windows.Forms.CheckBox()
        Me.ViewCwNavBorder = New System.Windows.Forms.CheckBox()
        Me.ViewCWvideoBorder = New System.Windows.Forms.CheckBox()
        Me.ViewCWtextBorder = New System.Windows.Forms.CheckBox()
        Me.ViewCBorder = New System.Windows.Forms.CheckBox()
        Me.ViewCMBorder = New System.Windows.Forms.CheckBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CloseCollageNav = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CloseCollageText = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CloseCollageVideo = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CloseScreenMon = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CloseCollage = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CloseMainContr = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ResetPlaylistsIL = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ResetTPlyIL = New System.Windows.Forms.Button()
        Me.ResetControlsIL = New System.Windows.Forms.Button()
        Me.ChangelfMpicture = New System.Windows.Forms.Button()
        Me.ChangeRtMPicture = New System.Windows.Forms.Button()
        Me.CollageWizard = New System.Windows.Forms.Button()
        Me.DJWizard = New System.Windows.Forms.Button()
        Me.oneplayer = New System.Windows.Forms.Button()
        Me.twoplayers2 = New System.Windows.Forms.Button()
        Me.twoplayers1 = New System.Windows.Forms.Button()
        Me.eightplayers3 = New System.Windows.Forms.Button()
        Me.eightplayers4 = New System.Windows.Forms.Button()
        Me.eightplayers2 = New System.Windows.Forms.Button()
        Me.eightplayers1 = New System.Windows.Forms.Button()
        Me.CompactView = New System.Windows.Forms.PictureBox()
        Me.ScanTiming = New System.Windows.Forms.TextBox()
        Me.MainPScanActv = New System.Windows.Forms.CheckBox()
        Me.TwoPScanActv = New System.Windows.Forms.CheckBox()
        Me.EightPScanActv = New System.Windows.Forms.CheckBox()
        Me.FolderWizard = New System.Windows.Forms.Button()
        Me.ResetPlysViewers = New System.Windows.Forms.Button()
        Me.ScanActv = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TPlayers = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OPlayer = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.RemoteClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpInstBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaZneLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewControls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenFrontPresentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessCMdia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerCntrl1Load, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playergrpcontrls.SuspendLayout()
        CType(Me.ElimNateAllSelec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepeatCMPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seleclist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seleclist2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalGrouper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalGrouper2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.ViewAllFrontPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicContrlsIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.RndmJunkGroupBox.SuspendLayout()
        Me.playergrpcontrls2.SuspendLayout()
        CType(Me.ElimNateAllSelec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepeatMPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.CompactView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        'Timer1
        Me.Timer1.Interval = 3
        'rsbox
        Me.rsbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.rsbox.BackgroundImage = My.Resources.Resources.Ph7
        Me.rsbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rsbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rsbox.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.rsbox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.rsbox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.rsbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rsbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rsbox.ForeColor = System.Drawing.Color.Black
        Me.rsbox.Location = New System.Drawing.Point(299, 2)
        Me.rsbox.Name = "rsbox"
        Me.rsbox.Size = New System.Drawing.Size(258, 38)
        Me.rsbox.TabIndex = 894
        Me.rsbox.Text = "M   A   N   I   A"
        Me.ToolTip1.SetToolTip(Me.rsbox, "Click for Run Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear para Opciones al Cargar.")
        Me.rsbox.UseVisualStyleBackColor = True
        'lsbox
        Me.lsbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.lsbox.BackgroundImage = My.Resources.Resources.Ph7
        Me.lsbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lsbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lsbox.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.lsbox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.lsbox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.lsbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lsbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsbox.ForeColor = System.Drawing.Color.Black
        Me.lsbox.Location = New System.Drawing.Point(2, 2)
        Me.lsbox.Name = "lsbox"
        Me.lsbox.Size = New System.Drawing.Size(265, 38)
        Me.lsbox.TabIndex = 893
        Me.lsbox.Text = "C   O   L   L   A   G   E"
        Me.ToolTip1.SetToolTip(Me.lsbox, "Click for Run Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear para Opciones al Cargar." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.lsbox.UseVisualStyleBackColor = True
        'DoorUnlock
        Me.DoorUnlock.BackColor = System.Drawing.Color.Black
        Me.DoorUnlock.BackgroundImage = My.Resources.Resources.Ph7
        Me.DoorUnlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DoorUnlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoorUnlock.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DoorUnlock.FlatAppearance.BorderSize = 0
        Me.DoorUnlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.DoorUnlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.DoorUnlock.ForeColor = System.Drawing.Color.Black
        Me.DoorUnlock.Location = New System.Drawing.Point(273, 12)
        Me.DoorUnlock.Name = "DoorUnlock"
        Me.DoorUnlock.Size = New System.Drawing.Size(20, 20)
        Me.DoorUnlock.TabIndex = 896
        Me.ToolTip1.SetToolTip(Me.DoorUnlock, "Enter Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar al Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10) & "Hover over Collage Mania Menu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for more options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pasear por encima del Menú de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Collage Mania para más opciones.")
        Me.DoorUnlock.UseVisualStyleBackColor = False
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BackgroundImage = My.Resources.Resources.Ph12
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.DoorUnlock)
        Me.Panel1.Controls.Add(Me.lsbox)
        Me.Panel1.Controls.Add(Me.rsbox)
        Me.Panel1.Controls.Add(Me.RemoteClose)
        Me.Panel1.Controls.Add(Me.ShowInfo)
        Me.Panel1.Controls.Add(Me.MinimixeMenu)
        Me.Panel1.Controls.Add(Me.HelpInstBox)
        Me.Panel1.Controls.Add(Me.MediaZneLoad)
        Me.Panel1.Controls.Add(Me.ViewControls)
        Me.Panel1.Controls.Add(Me.rstextInp)
        Me.Panel1.Controls.Add(Me.lsTextInp)
        Me.Panel1.Controls.Add(Me.FrontTextColor)
        Me.Panel1.Controls.Add(Me.DoText)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(559, 42)
        Me.Panel1.TabIndex = 5
        'RemoteClose
        Me.RemoteClose.BackColor = System.Drawing.Color.Transparent
        Me.RemoteClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoteClose.Image = My.Resources.Resources.power_off
        Me.RemoteClose.Location = New System.Drawing.Point(535, 13)
        Me.RemoteClose.Name = "RemoteClose"
        Me.RemoteClose.Size = New System.Drawing.Size(16, 16)
        Me.RemoteClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoteClose.TabIndex = 1639
        Me.RemoteClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RemoteClose, "Exit Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Collage Manía.")
        'ShowInfo
        Me.ShowInfo.BackColor = System.Drawing.Color.Transparent
        Me.ShowInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowInfo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowInfo.FlatAppearance.BorderSize = 0
        Me.ShowInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowInfo.Image = My.Resources.Resources.font
        Me.ShowInfo.Location = New System.Drawing.Point(149, 11)
        Me.ShowInfo.Name = "ShowInfo"
        Me.ShowInfo.Size = New System.Drawing.Size(10, 8)
        Me.ShowInfo.TabIndex = 1640
        Me.ToolTip1.SetToolTip(Me.ShowInfo, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el estilo del texto y s" &
        "u tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ShowInfo.UseVisualStyleBackColor = False
        'MinimixeMenu
        Me.MinimixeMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimixeMenu.BackColor = System.Drawing.Color.Transparent
        Me.MinimixeMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimixeMenu.FlatAppearance.BorderSize = 0
        Me.MinimixeMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimixeMenu.Image = My.Resources.Resources.minus
        Me.MinimixeMenu.Location = New System.Drawing.Point(480, 11)
        Me.MinimixeMenu.Name = "MinimixeMenu"
        Me.MinimixeMenu.Size = New System.Drawing.Size(17, 18)
        Me.MinimixeMenu.TabIndex = 1889
        Me.ToolTip1.SetToolTip(Me.MinimixeMenu, "Minimize Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar el Control." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.MinimixeMenu.UseVisualStyleBackColor = False
        'HelpInstBox
        Me.HelpInstBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpInstBox.BackColor = System.Drawing.Color.Transparent
        Me.HelpInstBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpInstBox.Image = My.Resources.Resources.help
        Me.HelpInstBox.Location = New System.Drawing.Point(502, 13)
        Me.HelpInstBox.Name = "HelpInstBox"
        Me.HelpInstBox.Size = New System.Drawing.Size(15, 17)
        Me.HelpInstBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpInstBox.TabIndex = 1641
        Me.HelpInstBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HelpInstBox, "Accessing the Users Guide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesando el Manual del Usuario." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        'MediaZneLoad
        Me.MediaZneLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MediaZneLoad.BackColor = System.Drawing.Color.Transparent
        Me.MediaZneLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MediaZneLoad.Image = My.Resources.Resources.hammer_screwdriver
        Me.MediaZneLoad.Location = New System.Drawing.Point(193, 13)
        Me.MediaZneLoad.Name = "MediaZneLoad"
        Me.MediaZneLoad.Size = New System.Drawing.Size(15, 15)
        Me.MediaZneLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MediaZneLoad.TabIndex = 1890
        Me.MediaZneLoad.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MediaZneLoad, resources.GetString("MediaZneLoad.ToolTip"))
        'ViewControls
        Me.ViewControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ViewControls.BackColor = System.Drawing.Color.Transparent
        Me.ViewControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewControls.Image = My.Resources.Resources.eye
        Me.ViewControls.Location = New System.Drawing.Point(461, 14)
        Me.ViewControls.Name = "ViewControls"
        Me.ViewControls.Size = New System.Drawing.Size(15, 18)
        Me.ViewControls.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewControls.TabIndex = 1891
        Me.ViewControls.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewControls, "Stop and reset the Main Controllers view." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener y visualizar los Contro" &
        "les del Controlador Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'rstextInp
        Me.rstextInp.BackColor = System.Drawing.Color.White
        Me.rstextInp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rstextInp.ForeColor = System.Drawing.Color.Maroon
        Me.rstextInp.Location = New System.Drawing.Point(24, 9)
        Me.rstextInp.Name = "rstextInp"
        Me.rstextInp.Size = New System.Drawing.Size(123, 23)
        Me.rstextInp.TabIndex = 1892
        Me.rstextInp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.rstextInp, "Enter Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        'lsTextInp
        Me.lsTextInp.BackColor = System.Drawing.Color.White
        Me.lsTextInp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsTextInp.ForeColor = System.Drawing.Color.Maroon
        Me.lsTextInp.Location = New System.Drawing.Point(318, 9)
        Me.lsTextInp.Name = "lsTextInp"
        Me.lsTextInp.Size = New System.Drawing.Size(123, 23)
        Me.lsTextInp.TabIndex = 1893
        Me.lsTextInp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.lsTextInp, "Enter Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        'FrontTextColor
        Me.FrontTextColor.BackColor = System.Drawing.Color.Transparent
        Me.FrontTextColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrontTextColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontTextColor.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.FrontTextColor.FlatAppearance.BorderSize = 0
        Me.FrontTextColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontTextColor.Image = My.Resources.Resources.palette
        Me.FrontTextColor.Location = New System.Drawing.Point(150, 23)
        Me.FrontTextColor.Name = "FrontTextColor"
        Me.FrontTextColor.Size = New System.Drawing.Size(10, 8)
        Me.FrontTextColor.TabIndex = 1895
        Me.ToolTip1.SetToolTip(Me.FrontTextColor, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Te" &
        "xto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontTextColor.UseVisualStyleBackColor = False
        'DoText
        Me.DoText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoText.BackColor = System.Drawing.Color.Transparent
        Me.DoText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoText.Image = My.Resources.Resources.arrow_left
        Me.DoText.Location = New System.Drawing.Point(166, 15)
        Me.DoText.Name = "DoText"
        Me.DoText.Size = New System.Drawing.Size(12, 12)
        Me.DoText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DoText.TabIndex = 1897
        Me.DoText.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DoText, "Accept the written text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aceptar el texto " &
        "escrito.")
        'OpenFrontPresentation
        Me.OpenFrontPresentation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenFrontPresentation.BackColor = System.Drawing.Color.Transparent
        Me.OpenFrontPresentation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenFrontPresentation.Image = My.Resources.Resources.picture
        Me.OpenFrontPresentation.Location = New System.Drawing.Point(10, 23)
        Me.OpenFrontPresentation.Name = "OpenFrontPresentation"
        Me.OpenFrontPresentation.Size = New System.Drawing.Size(12, 12)
        Me.OpenFrontPresentation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenFrontPresentation.TabIndex = 1896
        Me.OpenFrontPresentation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OpenFrontPresentation, "Load a background presentation picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Carga" &
        "r una fotografía de presentación en la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pantalla externa.")
        'CollageI
        Me.CollageI.AutoSize = True
        Me.CollageI.BackColor = System.Drawing.Color.Black
        Me.CollageI.FlatAppearance.BorderSize = 0
        Me.CollageI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageI.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageI.Location = New System.Drawing.Point(16, 12)
        Me.CollageI.Name = "CollageI"
        Me.CollageI.Size = New System.Drawing.Size(63, 17)
        Me.CollageI.TabIndex = 1890
        Me.CollageI.Text = "Collage I"
        Me.ToolTip1.SetToolTip(Me.CollageI, resources.GetString("CollageI.ToolTip"))
        Me.CollageI.UseVisualStyleBackColor = False
        'CollageII
        Me.CollageII.AutoSize = True
        Me.CollageII.BackColor = System.Drawing.Color.Black
        Me.CollageII.FlatAppearance.BorderSize = 0
        Me.CollageII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageII.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageII.Location = New System.Drawing.Point(16, 28)
        Me.CollageII.Name = "CollageII"
        Me.CollageII.Size = New System.Drawing.Size(66, 17)
        Me.CollageII.TabIndex = 1897
        Me.CollageII.Text = "Collage II"
        Me.ToolTip1.SetToolTip(Me.CollageII, resources.GetString("CollageII.ToolTip"))
        Me.CollageII.UseVisualStyleBackColor = False
        'punlock
        Me.punlock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.punlock.BackColor = System.Drawing.Color.Gainsboro
        Me.punlock.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.punlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.punlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.punlock.Dock = System.Windows.Forms.DockStyle.Top
        Me.punlock.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.punlock.FlatAppearance.BorderSize = 0
        Me.punlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.punlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.punlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.punlock.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punlock.ForeColor = System.Drawing.Color.Black
        Me.punlock.Location = New System.Drawing.Point(0, 0)
        Me.punlock.Name = "punlock"
        Me.punlock.Padding = New System.Windows.Forms.Padding(3)
        Me.punlock.Size = New System.Drawing.Size(559, 42)
        Me.punlock.TabIndex = 910
        Me.punlock.UseVisualStyleBackColor = False
        Me.punlock.Visible = False
        'bunlock
        Me.bunlock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bunlock.BackColor = System.Drawing.Color.Gainsboro
        Me.bunlock.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.bunlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bunlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bunlock.Dock = System.Windows.Forms.DockStyle.Right
        Me.bunlock.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.bunlock.FlatAppearance.BorderSize = 0
        Me.bunlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SaddleBrown
        Me.bunlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.bunlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bunlock.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bunlock.ForeColor = System.Drawing.Color.Black
        Me.bunlock.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bunlock.Location = New System.Drawing.Point(559, 0)
        Me.bunlock.Name = "bunlock"
        Me.bunlock.Padding = New System.Windows.Forms.Padding(3)
        Me.bunlock.Size = New System.Drawing.Size(0, 142)
        Me.bunlock.TabIndex = 912
        Me.ToolTip1.SetToolTip(Me.bunlock, "Load Remote Workstation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar la estación remota de trabajo." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.bunlock.UseVisualStyleBackColor = False
        Me.bunlock.Visible = False
        'gunlock
        Me.gunlock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gunlock.BackColor = System.Drawing.Color.Gainsboro
        Me.gunlock.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.gunlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gunlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gunlock.Dock = System.Windows.Forms.DockStyle.Left
        Me.gunlock.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.gunlock.FlatAppearance.BorderSize = 0
        Me.gunlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SaddleBrown
        Me.gunlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.gunlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gunlock.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gunlock.ForeColor = System.Drawing.Color.Black
        Me.gunlock.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gunlock.Location = New System.Drawing.Point(0, 0)
        Me.gunlock.Name = "gunlock"
        Me.gunlock.Padding = New System.Windows.Forms.Padding(3)
        Me.gunlock.Size = New System.Drawing.Size(0, 142)
        Me.gunlock.TabIndex = 911
        Me.ToolTip1.SetToolTip(Me.gunlock, "Access the external Remote Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar la estación remota del Repr" &
        "oductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.gunlock.UseVisualStyleBackColor = False
        Me.gunlock.Visible = False
        'AccessCMdia
        Me.AccessCMdia.BackColor = System.Drawing.Color.Black
        Me.AccessCMdia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AccessCMdia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccessCMdia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessCMdia.Image = My.Resources.Resources.Ph7
        Me.AccessCMdia.Location = New System.Drawing.Point(275, 14)
        Me.AccessCMdia.Name = "AccessCMdia"
        Me.AccessCMdia.Size = New System.Drawing.Size(16, 16)
        Me.AccessCMdia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AccessCMdia.TabIndex = 1640
        Me.AccessCMdia.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AccessCMdia, "Enter Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar a Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hover over the" &
        " Collage Mania Menu for more options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pasear por encima del Menú de Collage Mania para más opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'HelpLoad
        Me.HelpLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpLoad.BackColor = System.Drawing.Color.Transparent
        Me.HelpLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpLoad.Image = My.Resources.Resources.help
        Me.HelpLoad.Location = New System.Drawing.Point(535, 49)
        Me.HelpLoad.Name = "HelpLoad"
        Me.HelpLoad.Size = New System.Drawing.Size(16, 16)
        Me.HelpLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpLoad.TabIndex = 1891
        Me.HelpLoad.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HelpLoad, "Load the help manual." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el manual de ayuda.")
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        'PlayerCntrl1Load
        Me.PlayerCntrl1Load.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerCntrl1Load.BackColor = System.Drawing.Color.Transparent
        Me.PlayerCntrl1Load.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerCntrl1Load.Image = My.Resources.Resources.group
        Me.PlayerCntrl1Load.Location = New System.Drawing.Point(535, 74)
        Me.PlayerCntrl1Load.Name = "PlayerCntrl1Load"
        Me.PlayerCntrl1Load.Size = New System.Drawing.Size(15, 18)
        Me.PlayerCntrl1Load.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerCntrl1Load.TabIndex = 1892
        Me.PlayerCntrl1Load.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayerCntrl1Load, "View the External Screen Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Reproductor de la Pant" &
        "alla Externa.")
        'MenClose
        Me.MenClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenClose.BackColor = System.Drawing.Color.Transparent
        Me.MenClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenClose.Image = My.Resources.Resources.application_get
        Me.MenClose.Location = New System.Drawing.Point(535, 121)
        Me.MenClose.Name = "MenClose"
        Me.MenClose.Size = New System.Drawing.Size(15, 15)
        Me.MenClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MenClose.TabIndex = 1894
        Me.MenClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MenClose, "Close the Menu options extention." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar la Extensión de opciones d" &
        "el Menú.")
        'FadeOutOpt
        Me.FadeOutOpt.AutoSize = True
        Me.FadeOutOpt.BackColor = System.Drawing.Color.Black
        Me.FadeOutOpt.FlatAppearance.BorderSize = 0
        Me.FadeOutOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FadeOutOpt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FadeOutOpt.ForeColor = System.Drawing.Color.White
        Me.FadeOutOpt.Location = New System.Drawing.Point(10, 20)
        Me.FadeOutOpt.Name = "FadeOutOpt"
        Me.FadeOutOpt.Size = New System.Drawing.Size(98, 17)
        Me.FadeOutOpt.TabIndex = 1897
        Me.FadeOutOpt.Text = "Fade Out Ending"
        Me.ToolTip1.SetToolTip(Me.FadeOutOpt, "Ends the Presentation after the selection finishes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Termina" &
        " la Presentación al Terminar la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FadeOutOpt.UseVisualStyleBackColor = False
        'CollageWtext
        Me.CollageWtext.AutoSize = True
        Me.CollageWtext.FlatAppearance.BorderSize = 0
        Me.CollageWtext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWtext.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageWtext.Location = New System.Drawing.Point(7, 15)
        Me.CollageWtext.Name = "CollageWtext"
        Me.CollageWtext.Size = New System.Drawing.Size(102, 17)
        Me.CollageWtext.TabIndex = 1898
        Me.CollageWtext.Text = "Collage with Text"
        Me.ToolTip1.SetToolTip(Me.CollageWtext, resources.GetString("CollageWtext.ToolTip"))
        Me.CollageWtext.UseVisualStyleBackColor = True
        'CollageWVideo
        Me.CollageWVideo.AutoSize = True
        Me.CollageWVideo.BackColor = System.Drawing.Color.Black
        Me.CollageWVideo.FlatAppearance.BorderSize = 0
        Me.CollageWVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWVideo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageWVideo.Location = New System.Drawing.Point(248, 28)
        Me.CollageWVideo.Name = "CollageWVideo"
        Me.CollageWVideo.Size = New System.Drawing.Size(110, 17)
        Me.CollageWVideo.TabIndex = 1899
        Me.CollageWVideo.Text = "Collage with Video"
        Me.ToolTip1.SetToolTip(Me.CollageWVideo, resources.GetString("CollageWVideo.ToolTip"))
        Me.CollageWVideo.UseVisualStyleBackColor = False
        'CollageWweb
        Me.CollageWweb.AutoSize = True
        Me.CollageWweb.BackColor = System.Drawing.Color.Black
        Me.CollageWweb.FlatAppearance.BorderSize = 0
        Me.CollageWweb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWweb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageWweb.Location = New System.Drawing.Point(248, 13)
        Me.CollageWweb.Name = "CollageWweb"
        Me.CollageWweb.Size = New System.Drawing.Size(105, 17)
        Me.CollageWweb.TabIndex = 1900
        Me.CollageWweb.Text = "Collage with Web"
        Me.ToolTip1.SetToolTip(Me.CollageWweb, resources.GetString("CollageWweb.ToolTip"))
        Me.CollageWweb.UseVisualStyleBackColor = False
        'SelectionsTiming
        Me.SelectionsTiming.AutoSize = True
        Me.SelectionsTiming.BackColor = System.Drawing.Color.Black
        Me.SelectionsTiming.FlatAppearance.BorderSize = 0
        Me.SelectionsTiming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsTiming.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionsTiming.ForeColor = System.Drawing.Color.White
        Me.SelectionsTiming.Location = New System.Drawing.Point(143, 20)
        Me.SelectionsTiming.Name = "SelectionsTiming"
        Me.SelectionsTiming.Size = New System.Drawing.Size(79, 17)
        Me.SelectionsTiming.TabIndex = 1899
        Me.SelectionsTiming.Text = "Finish After:"
        Me.ToolTip1.SetToolTip(Me.SelectionsTiming, "Ends the Presentation after the selection ends at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the specified time i" &
        "n seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Termina la Presentación al" &
        " Culminar la selección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "corriendo luego del Tiempo especificado en s" &
        "egundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SelectionsTiming.UseVisualStyleBackColor = False
        'SelTimeInput
        Me.SelTimeInput.BackColor = System.Drawing.Color.White
        Me.SelTimeInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelTimeInput.ForeColor = System.Drawing.Color.Maroon
        Me.SelTimeInput.Location = New System.Drawing.Point(223, 18)
        Me.SelTimeInput.Name = "SelTimeInput"
        Me.SelTimeInput.Size = New System.Drawing.Size(46, 21)
        Me.SelTimeInput.TabIndex = 1898
        Me.SelTimeInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.SelTimeInput, resources.GetString("SelTimeInput.ToolTip"))
        'Ctext1
        Me.Ctext1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Ctext1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctext1.Location = New System.Drawing.Point(112, 14)
        Me.Ctext1.Multiline = True
        Me.Ctext1.Name = "Ctext1"
        Me.Ctext1.Size = New System.Drawing.Size(25, 40)
        Me.Ctext1.TabIndex = 1899
        Me.ToolTip1.SetToolTip(Me.Ctext1, "Enter text for Text Box Option 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ent" &
        "rar el Texto Para el Encasillado 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto.")
        'Ctext2
        Me.Ctext2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Ctext2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctext2.Location = New System.Drawing.Point(165, 14)
        Me.Ctext2.Multiline = True
        Me.Ctext2.Name = "Ctext2"
        Me.Ctext2.Size = New System.Drawing.Size(58, 18)
        Me.Ctext2.TabIndex = 1900
        Me.ToolTip1.SetToolTip(Me.Ctext2, "Enter text for Text Box Option 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ent" &
        "rar el Texto Para el Encasillado 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Ctext3
        Me.Ctext3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Ctext3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctext3.Location = New System.Drawing.Point(165, 35)
        Me.Ctext3.Multiline = True
        Me.Ctext3.Name = "Ctext3"
        Me.Ctext3.Size = New System.Drawing.Size(58, 18)
        Me.Ctext3.TabIndex = 1901
        Me.ToolTip1.SetToolTip(Me.Ctext3, "Enter text for Text Box Option 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ent" &
        "rar el Texto Para el Encasillado 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Ctext4
        Me.Ctext4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Ctext4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctext4.Location = New System.Drawing.Point(265, 14)
        Me.Ctext4.Multiline = True
        Me.Ctext4.Name = "Ctext4"
        Me.Ctext4.Size = New System.Drawing.Size(25, 40)
        Me.Ctext4.TabIndex = 1902
        Me.ToolTip1.SetToolTip(Me.Ctext4, "Enter text for Text Box Option 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ent" &
        "rar el Texto Para el Encasillado 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        'CtextColor1
        Me.CtextColor1.BackColor = System.Drawing.Color.Transparent
        Me.CtextColor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextColor1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextColor1.FlatAppearance.BorderSize = 0
        Me.CtextColor1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextColor1.Image = My.Resources.Resources.palette
        Me.CtextColor1.Location = New System.Drawing.Point(141, 40)
        Me.CtextColor1.Name = "CtextColor1"
        Me.CtextColor1.Size = New System.Drawing.Size(10, 8)
        Me.CtextColor1.TabIndex = 1903
        Me.ToolTip1.SetToolTip(Me.CtextColor1, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Te" &
        "xto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextColor1.UseVisualStyleBackColor = False
        'CtextFont1
        Me.CtextFont1.BackColor = System.Drawing.Color.Transparent
        Me.CtextFont1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextFont1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextFont1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextFont1.FlatAppearance.BorderSize = 0
        Me.CtextFont1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextFont1.Image = My.Resources.Resources.font
        Me.CtextFont1.Location = New System.Drawing.Point(140, 20)
        Me.CtextFont1.Name = "CtextFont1"
        Me.CtextFont1.Size = New System.Drawing.Size(10, 8)
        Me.CtextFont1.TabIndex = 1904
        Me.ToolTip1.SetToolTip(Me.CtextFont1, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo de" &
        "l Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextFont1.UseVisualStyleBackColor = False
        'CtextFont2
        Me.CtextFont2.BackColor = System.Drawing.Color.Transparent
        Me.CtextFont2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextFont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextFont2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextFont2.FlatAppearance.BorderSize = 0
        Me.CtextFont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextFont2.Image = My.Resources.Resources.font
        Me.CtextFont2.Location = New System.Drawing.Point(225, 20)
        Me.CtextFont2.Name = "CtextFont2"
        Me.CtextFont2.Size = New System.Drawing.Size(10, 8)
        Me.CtextFont2.TabIndex = 1906
        Me.ToolTip1.SetToolTip(Me.CtextFont2, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo de" &
        "l Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextFont2.UseVisualStyleBackColor = False
        'CtextColor2
        Me.CtextColor2.BackColor = System.Drawing.Color.Transparent
        Me.CtextColor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextColor2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextColor2.FlatAppearance.BorderSize = 0
        Me.CtextColor2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextColor2.Image = My.Resources.Resources.palette
        Me.CtextColor2.Location = New System.Drawing.Point(238, 20)
        Me.CtextColor2.Name = "CtextColor2"
        Me.CtextColor2.Size = New System.Drawing.Size(10, 8)
        Me.CtextColor2.TabIndex = 1905
        Me.ToolTip1.SetToolTip(Me.CtextColor2, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Te" &
        "xto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextColor2.UseVisualStyleBackColor = False
        'CtextFont4
        Me.CtextFont4.BackColor = System.Drawing.Color.Transparent
        Me.CtextFont4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextFont4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextFont4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextFont4.FlatAppearance.BorderSize = 0
        Me.CtextFont4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextFont4.Image = My.Resources.Resources.font
        Me.CtextFont4.Location = New System.Drawing.Point(294, 20)
        Me.CtextFont4.Name = "CtextFont4"
        Me.CtextFont4.Size = New System.Drawing.Size(10, 8)
        Me.CtextFont4.TabIndex = 1910
        Me.ToolTip1.SetToolTip(Me.CtextFont4, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo de" &
        "l Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextFont4.UseVisualStyleBackColor = False
        'CtextColor4
        Me.CtextColor4.BackColor = System.Drawing.Color.Transparent
        Me.CtextColor4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextColor4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextColor4.FlatAppearance.BorderSize = 0
        Me.CtextColor4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextColor4.Image = My.Resources.Resources.palette
        Me.CtextColor4.Location = New System.Drawing.Point(295, 40)
        Me.CtextColor4.Name = "CtextColor4"
        Me.CtextColor4.Size = New System.Drawing.Size(10, 8)
        Me.CtextColor4.TabIndex = 1909
        Me.ToolTip1.SetToolTip(Me.CtextColor4, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Te" &
        "xto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CtextColor4.UseVisualStyleBackColor = False
        'CtextFont3
        Me.CtextFont3.BackColor = System.Drawing.Color.Transparent
        Me.CtextFont3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CtextFont3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtextFont3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CtextFont3.FlatAppearance.BorderSize = 0
        Me.CtextFont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CtextFont3.Image = My.Resources.Resources.font
        Me.CtextFont3.Location = New System.Drawing.Point(225, 40)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
