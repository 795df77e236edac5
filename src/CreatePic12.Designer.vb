Partial Class CreatePic12
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic12))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Help = New System.Windows.Forms.PictureBox()
        Me.ToViewWebPreviewScrn = New System.Windows.Forms.Button()
        Me.ToOpenPDF = New System.Windows.Forms.Button()
        Me.ToOpenVideoScreen = New System.Windows.Forms.Button()
        Me.WinFileExlporer = New System.Windows.Forms.Button()
        Me.ActvtSpeech = New System.Windows.Forms.Button()
        Me.PauseMsg = New System.Windows.Forms.PictureBox()
        Me.StartMsg = New System.Windows.Forms.Button()
        Me.FrontLeftPic = New System.Windows.Forms.PictureBox()
        Me.FrontRightPic = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TranspOff = New System.Windows.Forms.RadioButton()
        Me.TranspOn = New System.Windows.Forms.RadioButton()
        Me.CategorySelector = New System.Windows.Forms.Button()
        Me.Pics = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RollingText = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PauseMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontLeftPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontRightPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(667, 487)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Lornerix Promotions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Promociones Lornerix.")
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(662, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 487)
        Me.Panel1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel1, "Resize the Options Selector Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño de la Pantalla del Selector de Opciones.")
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 482)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(662, 5)
        Me.Panel2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel2, "Resize the Options Selector Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño de la Pantalla del S" & _
        "elector de Opciones.")
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 482)
        Me.Panel3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel3, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(256, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(657, 5)
        Me.Panel4.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Panel4, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia t" & _
        "o View Options Selector." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ver la Pantalla del Selector de Opciones.")
        '
        'Text1
        '
        Me.Text1.AllowDrop = True
        Me.Text1.AutoEllipsis = True
        Me.Text1.AutoSize = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Text1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Text1.Font = New System.Drawing.Font("Swis721 WGL4 BT", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.Tan
        Me.Text1.Location = New System.Drawing.Point(691, 19)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(235, 37)
        Me.Text1.TabIndex = 1579
        Me.Text1.Text = "BREAKING NEWS"
        Me.ToolTip1.SetToolTip(Me.Text1, resources.GetString("Text1.ToolTip"))
        '
        'Help
        '
        Me.Help.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Help.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Help.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Help.Image = My.Resources.Resources.help
        Me.Help.Location = New System.Drawing.Point(614, 10)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(22, 22)
        Me.Help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Help.TabIndex = 13
        Me.Help.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help, "Pelnelia to Load the User Guide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar el Manual del Us" & _
        "uario.")
        '
        'ToViewWebPreviewScrn
        '
        Me.ToViewWebPreviewScrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToViewWebPreviewScrn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToViewWebPreviewScrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToViewWebPreviewScrn.Image = My.Resources.Resources.gnome_web_browser
        Me.ToViewWebPreviewScrn.Location = New System.Drawing.Point(11, 9)
        Me.ToViewWebPreviewScrn.Name = "ToViewWebPreviewScrn"
        Me.ToViewWebPreviewScrn.Size = New System.Drawing.Size(32, 25)
        Me.ToViewWebPreviewScrn.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.ToViewWebPreviewScrn, "Pelnelia to Access the Web Preview Display Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Accesar la Pantalla de la Vista P" & _
        "reliminar del Navegador.")
        Me.ToViewWebPreviewScrn.UseVisualStyleBackColor = True
        '
        'ToOpenPDF
        '
        Me.ToOpenPDF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToOpenPDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToOpenPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToOpenPDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToOpenPDF.Image = My.Resources.Resources.pdf
        Me.ToOpenPDF.Location = New System.Drawing.Point(120, 9)
        Me.ToOpenPDF.Name = "ToOpenPDF"
        Me.ToOpenPDF.Size = New System.Drawing.Size(30, 25)
        Me.ToOpenPDF.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ToOpenPDF, "Pelnelia to Access Pdf Files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Accesar Archivos de Formato PD" & _
        "F.")
        Me.ToOpenPDF.UseVisualStyleBackColor = True
        '
        'ToOpenVideoScreen
        '
        Me.ToOpenVideoScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToOpenVideoScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToOpenVideoScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToOpenVideoScreen.Image = My.Resources.Resources.hp_mediaplayer
        Me.ToOpenVideoScreen.Location = New System.Drawing.Point(65, 9)
        Me.ToOpenVideoScreen.Name = "ToOpenVideoScreen"
        Me.ToOpenVideoScreen.Size = New System.Drawing.Size(32, 25)
        Me.ToOpenVideoScreen.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.ToOpenVideoScreen, "Pelnelia to View the Players Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Visualizar la Pantalla d" & _
        "e Video del Reproductor.")
        Me.ToOpenVideoScreen.UseVisualStyleBackColor = True
        '
        'WinFileExlporer
        '
        Me.WinFileExlporer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WinFileExlporer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinFileExlporer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinFileExlporer.Image = My.Resources.Resources.windows_explorer
        Me.WinFileExlporer.Location = New System.Drawing.Point(281, 9)
        Me.WinFileExlporer.Name = "WinFileExlporer"
        Me.WinFileExlporer.Size = New System.Drawing.Size(32, 25)
        Me.WinFileExlporer.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.WinFileExlporer, "Pelnelia to Load the Explorer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar el Explorador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WinFileExlporer.UseVisualStyleBackColor = True
        '
        'ActvtSpeech
        '
        Me.ActvtSpeech.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActvtSpeech.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActvtSpeech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvtSpeech.Image = My.Resources.Resources.ksayit_talking
        Me.ActvtSpeech.Location = New System.Drawing.Point(227, 8)
        Me.ActvtSpeech.Name = "ActvtSpeech"
        Me.ActvtSpeech.Size = New System.Drawing.Size(32, 26)
        Me.ActvtSpeech.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ActvtSpeech, "Pelnelia to Activate the Voice Reader." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Activar el Lector de Voz" & _
        "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ActvtSpeech.UseVisualStyleBackColor = True
        '
        'PauseMsg
        '
        Me.PauseMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PauseMsg.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PauseMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PauseMsg.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PauseMsg.Image = My.Resources.Resources.Symbols_Pause_16xLG
        Me.PauseMsg.Location = New System.Drawing.Point(618, 11)
        Me.PauseMsg.Name = "PauseMsg"
        Me.PauseMsg.Size = New System.Drawing.Size(22, 22)
        Me.PauseMsg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PauseMsg.TabIndex = 13
        Me.PauseMsg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PauseMsg, "Pelnelia to Pause the Scrolling Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Pausar el Desplazamiento de" & _
        "l Mensaje." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StartMsg
        '
        Me.StartMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StartMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartMsg.Image = My.Resources.Resources.StatusAnnotations_Play_16xLG_color
        Me.StartMsg.Location = New System.Drawing.Point(12, 11)
        Me.StartMsg.Name = "StartMsg"
        Me.StartMsg.Size = New System.Drawing.Size(22, 22)
        Me.StartMsg.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.StartMsg, "Pelnelia to Start the Scrolling Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Comenzar el Desplazamiento d" & _
        "el Mensaje.")
        Me.StartMsg.UseVisualStyleBackColor = True
        '
        'FrontLeftPic
        '
        Me.FrontLeftPic.BackColor = System.Drawing.Color.Black
        Me.FrontLeftPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrontLeftPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontLeftPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontLeftPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontLeftPic.ErrorImage = My.Resources.Resources.FinalArt2
        Me.FrontLeftPic.Location = New System.Drawing.Point(0, 0)
        Me.FrontLeftPic.Name = "FrontLeftPic"
        Me.FrontLeftPic.Size = New System.Drawing.Size(324, 390)
        Me.FrontLeftPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrontLeftPic.TabIndex = 0
        Me.FrontLeftPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrontLeftPic, "Pelnelia to Hide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia paraOcultar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontRightPic
        '
        Me.FrontRightPic.BackColor = System.Drawing.Color.Black
        Me.FrontRightPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrontRightPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontRightPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontRightPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontRightPic.ErrorImage = My.Resources.Resources.FinalArt2
        Me.FrontRightPic.Location = New System.Drawing.Point(0, 0)
        Me.FrontRightPic.Name = "FrontRightPic"
        Me.FrontRightPic.Size = New System.Drawing.Size(329, 390)
        Me.FrontRightPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrontRightPic.TabIndex = 1
        Me.FrontRightPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FrontRightPic, "Pelnelia to Hide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia paraOcultar.")
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(667, 487)
        Me.AxWindowsMediaPlayer1.TabIndex = 1578
        Me.ToolTip1.SetToolTip(Me.AxWindowsMediaPlayer1, "Video Screen using Picture Frame 12." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video utiliz" & _
        "ando el Marco de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía 12.")
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'TranspOff
        '
        Me.TranspOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TranspOff.AutoSize = True
        Me.TranspOff.BackColor = System.Drawing.Color.Black
        Me.TranspOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOff.ForeColor = System.Drawing.Color.White
        Me.TranspOff.Location = New System.Drawing.Point(547, 13)
        Me.TranspOff.Name = "TranspOff"
        Me.TranspOff.Size = New System.Drawing.Size(41, 17)
        Me.TranspOff.TabIndex = 39
        Me.TranspOff.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.TranspOff, "Pelnelia to Turn Off the Transparent Effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Apagar el Effecto Transpare" & _
        "nte.")
        Me.TranspOff.UseVisualStyleBackColor = False
        '
        'TranspOn
        '
        Me.TranspOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TranspOn.AutoSize = True
        Me.TranspOn.BackColor = System.Drawing.Color.Black
        Me.TranspOn.Checked = True
        Me.TranspOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOn.ForeColor = System.Drawing.Color.White
        Me.TranspOn.Location = New System.Drawing.Point(494, 13)
        Me.TranspOn.Name = "TranspOn"
        Me.TranspOn.Size = New System.Drawing.Size(38, 17)
        Me.TranspOn.TabIndex = 38
        Me.TranspOn.TabStop = True
        Me.TranspOn.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.TranspOn, "Pelnelia to Turn On the Transparent Effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Encender el Effecto Tra" & _
        "nsparente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TranspOn.UseVisualStyleBackColor = False
        '
        'CategorySelector
        '
        Me.CategorySelector.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategorySelector.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CategorySelector.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategorySelector.Image = My.Resources.Resources.Map
        Me.CategorySelector.Location = New System.Drawing.Point(335, 8)
        Me.CategorySelector.Name = "CategorySelector"
        Me.CategorySelector.Size = New System.Drawing.Size(32, 26)
        Me.CategorySelector.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.CategorySelector, "Choose a Web Pelnelia Explorer Category." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Categoría de Navegación a Exp" & _
        "lorar.")
        Me.CategorySelector.UseVisualStyleBackColor = True
        '
        'Pics
        '
        Me.Pics.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pics.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pics.Image = My.Resources.Resources.pics
        Me.Pics.Location = New System.Drawing.Point(174, 9)
        Me.Pics.Name = "Pics"
        Me.Pics.Size = New System.Drawing.Size(30, 25)
        Me.Pics.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.Pics, "Pelnelia to Open Pictures Viewer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Abrir el Espectador de Fot" & _
        "ografías.")
        Me.Pics.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 11
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.291607!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.37742!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.689024!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.079268!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.527109!))
        Me.TableLayoutPanel1.Controls.Add(Me.TranspOff, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Help, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToViewWebPreviewScrn, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToOpenVideoScreen, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TranspOn, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ActvtSpeech, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Pics, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToOpenPDF, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CategorySelector, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WinFileExlporer, 5, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 439)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(657, 43)
        Me.TableLayoutPanel1.TabIndex = 1595
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(384, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Transparent Effect:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.012195!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.60366!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.079268!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PauseMsg, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.StartMsg, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(657, 44)
        Me.TableLayoutPanel2.TabIndex = 1596
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.RollingText)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(50, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(548, 36)
        Me.Panel5.TabIndex = 22
        '
        'RollingText
        '
        Me.RollingText.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RollingText.AutoSize = True
        Me.RollingText.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText.ForeColor = System.Drawing.Color.White
        Me.RollingText.Location = New System.Drawing.Point(557, 6)
        Me.RollingText.Name = "RollingText"
        Me.RollingText.Size = New System.Drawing.Size(42, 26)
        Me.RollingText.TabIndex = 11
        Me.RollingText.Text = "Pelnelia"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.FrontLeftPic)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.FrontRightPic)
        Me.SplitContainer1.Size = New System.Drawing.Size(657, 390)
        Me.SplitContainer1.SplitterDistance = 324
        Me.SplitContainer1.TabIndex = 1597
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Open a Pdf File"
        Me.OpenFileDialog1.Filter = "PDF FILES (*.PDF)|*.PDF"
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 50
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.RestoreDirectory = True
        Me.OpenFileDialog2.Title = "Pelnelia"
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'CreatePic12
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(667, 487)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(691, 19)
        Me.Name = "CreatePic12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PELNELIA MAIN SCREEN"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PauseMsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontLeftPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontRightPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
