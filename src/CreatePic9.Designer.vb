Partial Class CreatePic9
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic9))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ToLookFor = New System.Windows.Forms.TextBox()
        Me.GenerateSearch = New System.Windows.Forms.PictureBox()
        Me.ChangeTheMPic = New System.Windows.Forms.Button()
        Me.LinksOff = New System.Windows.Forms.Button()
        Me.LinksOn = New System.Windows.Forms.Button()
        Me.ContractBrowser = New System.Windows.Forms.Button()
        Me.ExpandBrowser = New System.Windows.Forms.Button()
        Me.AvailableMem = New System.Windows.Forms.Label()
        Me.CurrentNewsDisp = New System.Windows.Forms.Label()
        Me.DispPelnelia = New System.Windows.Forms.PictureBox()
        Me.DisplayTimming = New System.Windows.Forms.TextBox()
        Me.TimeElapsed = New System.Windows.Forms.Label()
        Me.TurnTheProgOff = New System.Windows.Forms.Button()
        Me.NavigNextPage = New System.Windows.Forms.PictureBox()
        Me.DelCurrntPage = New System.Windows.Forms.PictureBox()
        Me.StopOperations = New System.Windows.Forms.PictureBox()
        Me.StartOperations = New System.Windows.Forms.PictureBox()
        Me.LinksInvisible = New System.Windows.Forms.Button()
        Me.LinksVisible = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ExtWebTimming = New System.Windows.Forms.CheckBox()
        Me.ActivateVoiceMan = New System.Windows.Forms.CheckBox()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FileLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DispPelnelia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigNextPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelCurrntPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopOperations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartOperations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.CreatePictureBox1.Size = New System.Drawing.Size(1338, 40)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 0
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Pop Out Picture 9." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 9.")
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(1338, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 190)
        Me.Panel1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Panel1, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño.")
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1338, 5)
        Me.Panel2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel2, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño.")
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 183)
        Me.Panel3.TabIndex = 3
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
        Me.Panel4.Size = New System.Drawing.Size(1333, 5)
        Me.Panel4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel4, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'ToLookFor
        '
        Me.ToLookFor.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToLookFor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToLookFor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLookFor.Location = New System.Drawing.Point(969, 4)
        Me.ToLookFor.Name = "ToLookFor"
        Me.ToLookFor.Size = New System.Drawing.Size(140, 21)
        Me.ToLookFor.TabIndex = 12
        Me.ToLookFor.Text = "newsportal.example"
        Me.ToLookFor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.ToLookFor, "Enter Web Page to View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí la Página que desea ver.")
        '
        'GenerateSearch
        '
        Me.GenerateSearch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GenerateSearch.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.GenerateSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GenerateSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GenerateSearch.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.GenerateSearch.Image = My.Resources.Resources.PopOut
        Me.GenerateSearch.Location = New System.Drawing.Point(1116, 4)
        Me.GenerateSearch.Name = "GenerateSearch"
        Me.GenerateSearch.Size = New System.Drawing.Size(22, 22)
        Me.GenerateSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GenerateSearch.TabIndex = 13
        Me.GenerateSearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GenerateSearch, "Click to Access the News of the Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Accesar la Noticia " & _
        "del Enlace.")
        '
        'ChangeTheMPic
        '
        Me.ChangeTheMPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChangeTheMPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChangeTheMPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangeTheMPic.Image = My.Resources.Resources.camera
        Me.ChangeTheMPic.Location = New System.Drawing.Point(33, 4)
        Me.ChangeTheMPic.Name = "ChangeTheMPic"
        Me.ChangeTheMPic.Size = New System.Drawing.Size(23, 22)
        Me.ChangeTheMPic.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.ChangeTheMPic, "Change the Pictures Frame Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía del Marco.")
        Me.ChangeTheMPic.UseVisualStyleBackColor = True
        '
        'LinksOff
        '
        Me.LinksOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksOff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinksOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinksOff.Image = My.Resources.Resources.desktop
        Me.LinksOff.Location = New System.Drawing.Point(122, 4)
        Me.LinksOff.Name = "LinksOff"
        Me.LinksOff.Size = New System.Drawing.Size(22, 22)
        Me.LinksOff.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.LinksOff, "Pelnelia to Load the Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar del Menú Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LinksOff.UseVisualStyleBackColor = True
        '
        'LinksOn
        '
        Me.LinksOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksOn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinksOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinksOn.Image = My.Resources.Resources.desktop_empty
        Me.LinksOn.Location = New System.Drawing.Point(151, 4)
        Me.LinksOn.Name = "LinksOn"
        Me.LinksOn.Size = New System.Drawing.Size(20, 22)
        Me.LinksOn.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.LinksOn, "Pelnelia to Exit the Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Salir del Menú Principal.")
        Me.LinksOn.UseVisualStyleBackColor = True
        '
        'ContractBrowser
        '
        Me.ContractBrowser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContractBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContractBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContractBrowser.Image = My.Resources.Resources.frame_16xMD
        Me.ContractBrowser.Location = New System.Drawing.Point(92, 4)
        Me.ContractBrowser.Name = "ContractBrowser"
        Me.ContractBrowser.Size = New System.Drawing.Size(23, 22)
        Me.ContractBrowser.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.ContractBrowser, "Pelnelia to Compact the View Browsers Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Compactar la Vista del Tamaño d" & _
        "el Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ContractBrowser.UseVisualStyleBackColor = True
        '
        'ExpandBrowser
        '
        Me.ExpandBrowser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExpandBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpandBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpandBrowser.Image = My.Resources.Resources.frame_16xLG
        Me.ExpandBrowser.Location = New System.Drawing.Point(63, 4)
        Me.ExpandBrowser.Name = "ExpandBrowser"
        Me.ExpandBrowser.Size = New System.Drawing.Size(22, 22)
        Me.ExpandBrowser.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ExpandBrowser, "Pelnelia to Expand the View Browsers Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Expandir la Vista del Tamaño del N" & _
        "avegador.")
        Me.ExpandBrowser.UseVisualStyleBackColor = True
        '
        'AvailableMem
        '
        Me.AvailableMem.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AvailableMem.AutoSize = True
        Me.AvailableMem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableMem.ForeColor = System.Drawing.Color.White
        Me.AvailableMem.Location = New System.Drawing.Point(321, 10)
        Me.AvailableMem.Name = "AvailableMem"
        Me.AvailableMem.Size = New System.Drawing.Size(10, 10)
        Me.AvailableMem.TabIndex = 16
        Me.AvailableMem.Text = "0"
        Me.AvailableMem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.AvailableMem, "The Memory Available on your Computer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La Memoria Disponible en su Computadora.")
        '
        'CurrentNewsDisp
        '
        Me.CurrentNewsDisp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentNewsDisp.AutoSize = True
        Me.CurrentNewsDisp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CurrentNewsDisp.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentNewsDisp.ForeColor = System.Drawing.Color.White
        Me.CurrentNewsDisp.Location = New System.Drawing.Point(584, 8)
        Me.CurrentNewsDisp.Name = "CurrentNewsDisp"
        Me.CurrentNewsDisp.Size = New System.Drawing.Size(70, 14)
        Me.CurrentNewsDisp.TabIndex = 28
        Me.CurrentNewsDisp.Text = "newsportal.example"
        Me.CurrentNewsDisp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.CurrentNewsDisp, "Click to Access the News on Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Accesar la Noticia en Pantalla.")
        '
        'DispPelnelia
        '
        Me.DispPelnelia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DispPelnelia.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DispPelnelia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DispPelnelia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DispPelnelia.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DispPelnelia.Image = My.Resources.Resources.PopOut
        Me.DispPelnelia.Location = New System.Drawing.Point(704, 4)
        Me.DispPelnelia.Name = "DispPelnelia"
        Me.DispPelnelia.Size = New System.Drawing.Size(22, 22)
        Me.DispPelnelia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DispPelnelia.TabIndex = 29
        Me.DispPelnelia.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DispPelnelia, "Click to Access the News on Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Accesar la Noticia en Pantalla d" & _
        "e Muestra.")
        '
        'DisplayTimming
        '
        Me.DisplayTimming.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayTimming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisplayTimming.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayTimming.Location = New System.Drawing.Point(419, 4)
        Me.DisplayTimming.MaxLength = 4
        Me.DisplayTimming.Name = "DisplayTimming"
        Me.DisplayTimming.ReadOnly = True
        Me.DisplayTimming.Size = New System.Drawing.Size(37, 23)
        Me.DisplayTimming.TabIndex = 31
        Me.DisplayTimming.Text = "45"
        Me.DisplayTimming.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.DisplayTimming, "Enter timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo del Reloj Automático en Se" & _
        "gundos.")
        '
        'TimeElapsed
        '
        Me.TimeElapsed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimeElapsed.AutoSize = True
        Me.TimeElapsed.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeElapsed.ForeColor = System.Drawing.Color.White
        Me.TimeElapsed.Location = New System.Drawing.Point(472, 9)
        Me.TimeElapsed.Name = "TimeElapsed"
        Me.TimeElapsed.Size = New System.Drawing.Size(10, 11)
        Me.TimeElapsed.TabIndex = 32
        Me.TimeElapsed.Text = "0"
        Me.TimeElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.TimeElapsed, "The Memory Available on your Computer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La Memoria Disponible en su Computadora.")
        '
        'TurnTheProgOff
        '
        Me.TurnTheProgOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TurnTheProgOff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TurnTheProgOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TurnTheProgOff.Image = My.Resources.Resources.power_off
        Me.TurnTheProgOff.Location = New System.Drawing.Point(4, 4)
        Me.TurnTheProgOff.Name = "TurnTheProgOff"
        Me.TurnTheProgOff.Size = New System.Drawing.Size(22, 22)
        Me.TurnTheProgOff.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TurnTheProgOff, "Exit the Program." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Programa.")
        Me.TurnTheProgOff.UseVisualStyleBackColor = True
        '
        'NavigNextPage
        '
        Me.NavigNextPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NavigNextPage.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.NavigNextPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NavigNextPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NavigNextPage.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.NavigNextPage.Image = My.Resources.Resources.Tools
        Me.NavigNextPage.Location = New System.Drawing.Point(855, 4)
        Me.NavigNextPage.Name = "NavigNextPage"
        Me.NavigNextPage.Size = New System.Drawing.Size(22, 22)
        Me.NavigNextPage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NavigNextPage.TabIndex = 33
        Me.NavigNextPage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NavigNextPage, "Click to Load Pelnelia Configurations Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar Opciones de" & _
        " Configuración" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Pelnelia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DelCurrntPage
        '
        Me.DelCurrntPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DelCurrntPage.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DelCurrntPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelCurrntPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DelCurrntPage.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DelCurrntPage.Image = My.Resources.Resources.AddLinkToWorkItem1
        Me.DelCurrntPage.Location = New System.Drawing.Point(884, 4)
        Me.DelCurrntPage.Name = "DelCurrntPage"
        Me.DelCurrntPage.Size = New System.Drawing.Size(22, 22)
        Me.DelCurrntPage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DelCurrntPage.TabIndex = 34
        Me.DelCurrntPage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DelCurrntPage, "Click to Load the Links Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar el Menú de los Enlaces.")
        '
        'StopOperations
        '
        Me.StopOperations.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StopOperations.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.StopOperations.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopOperations.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopOperations.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.StopOperations.Image = My.Resources.Resources.Stopapplyingcodechanges_6549
        Me.StopOperations.Location = New System.Drawing.Point(825, 5)
        Me.StopOperations.Name = "StopOperations"
        Me.StopOperations.Size = New System.Drawing.Size(22, 20)
        Me.StopOperations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopOperations.TabIndex = 35
        Me.StopOperations.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StopOperations, "Click to Stop Preview Web Page Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Detener el" & _
        " Cronómetro de la Vista" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Previa de Navegación.")
        Me.StopOperations.Visible = False
        '
        'StartOperations
        '
        Me.StartOperations.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StartOperations.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.StartOperations.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StartOperations.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOperations.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.StartOperations.Image = My.Resources.Resources.startwithoutdebugging_6556
        Me.StartOperations.Location = New System.Drawing.Point(794, 4)
        Me.StartOperations.Name = "StartOperations"
        Me.StartOperations.Size = New System.Drawing.Size(22, 22)
        Me.StartOperations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartOperations.TabIndex = 36
        Me.StartOperations.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StartOperations, "Click to Start Preview Web Page Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Activar la Vista " & _
        "Previa de Navegación.")
        '
        'LinksInvisible
        '
        Me.LinksInvisible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksInvisible.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinksInvisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinksInvisible.Image = My.Resources.Resources.link_delete
        Me.LinksInvisible.Location = New System.Drawing.Point(216, 4)
        Me.LinksInvisible.Name = "LinksInvisible"
        Me.LinksInvisible.Size = New System.Drawing.Size(31, 22)
        Me.LinksInvisible.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.LinksInvisible, "Pelnelia to Hide Facelinks & Text Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Ocultar los Iconos y " & _
        "Textos de los Enlaces Externos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LinksInvisible.UseVisualStyleBackColor = True
        '
        'LinksVisible
        '
        Me.LinksVisible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksVisible.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinksVisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinksVisible.Image = My.Resources.Resources.link
        Me.LinksVisible.Location = New System.Drawing.Point(180, 4)
        Me.LinksVisible.Name = "LinksVisible"
        Me.LinksVisible.Size = New System.Drawing.Size(29, 22)
        Me.LinksVisible.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.LinksVisible, "Pelnelia to View Facelinks & Text Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Visualizar los Iconos y " & _
        "Textos de los Enlaces Externos.")
        Me.LinksVisible.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(763, 4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(24, 22)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, "Webpage Load Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Página Cargando.")
        '
        'ExtWebTimming
        '
        Me.ExtWebTimming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtWebTimming.AutoSize = True
        Me.ExtWebTimming.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtWebTimming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtWebTimming.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtWebTimming.ForeColor = System.Drawing.Color.White
        Me.ExtWebTimming.Location = New System.Drawing.Point(1165, 6)
        Me.ExtWebTimming.Name = "ExtWebTimming"
        Me.ExtWebTimming.Size = New System.Drawing.Size(145, 17)
        Me.ExtWebTimming.TabIndex = 40
        Me.ExtWebTimming.Text = "External Timed Navigation"
        Me.ExtWebTimming.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.ExtWebTimming, "Pelnelia to Activate Timming on External Web Navigation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Act" & _
        "ivar el Reloj Automático en el Navegador Externo.")
        Me.ExtWebTimming.UseVisualStyleBackColor = True
        '
        'ActivateVoiceMan
        '
        Me.ActivateVoiceMan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateVoiceMan.AutoSize = True
        Me.ActivateVoiceMan.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivateVoiceMan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateVoiceMan.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateVoiceMan.ForeColor = System.Drawing.Color.White
        Me.ActivateVoiceMan.Location = New System.Drawing.Point(733, 7)
        Me.ActivateVoiceMan.Name = "ActivateVoiceMan"
        Me.ActivateVoiceMan.Size = New System.Drawing.Size(23, 15)
        Me.ActivateVoiceMan.TabIndex = 41
        Me.ActivateVoiceMan.Text = "V"
        Me.ToolTip1.SetToolTip(Me.ActivateVoiceMan, "Activate the Url Address Voice Announcer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Voz de la Dirección del I" & _
        "nternet.")
        Me.ActivateVoiceMan.UseVisualStyleBackColor = True
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(0, 0)
        Me.cmplayer1.TabIndex = 1596
        Me.ToolTip1.SetToolTip(Me.cmplayer1, "Selection Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video de la Selección.")
        Me.cmplayer1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 27
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.177177!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.252252!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.177177!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.252252!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.177177!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.027027!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.1020853!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.702703!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.852853!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.528528!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.279279!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.579579!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.303303!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.701294!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.153153!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.23724!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.177177!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.252252!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.327327!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.252252!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.327327!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.177177!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.252252!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.129129!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.03625!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.249437!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.87562!))
        Me.TableLayoutPanel1.Controls.Add(Me.FileLabel, 23, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToLookFor, 24, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TurnTheProgOff, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExpandBrowser, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ChangeTheMPic, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ContractBrowser, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinksOff, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AvailableMem, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentNewsDisp, 15, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DisplayTimming, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DelCurrntPage, 22, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinksInvisible, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinksOn, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinksVisible, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TimeElapsed, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtWebTimming, 26, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerateSearch, 25, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DispPelnelia, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NavigNextPage, 21, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.StopOperations, 20, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.StartOperations, 19, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar1, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ActivateVoiceMan, 17, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1333, 30)
        Me.TableLayoutPanel1.TabIndex = 1594
        '
        'FileLabel
        '
        Me.FileLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileLabel.AutoSize = True
        Me.FileLabel.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileLabel.ForeColor = System.Drawing.Color.White
        Me.FileLabel.Location = New System.Drawing.Point(918, 3)
        Me.FileLabel.Name = "FileLabel"
        Me.FileLabel.Size = New System.Drawing.Size(39, 24)
        Me.FileLabel.TabIndex = 11
        Me.FileLabel.Text = "Pelnelia"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(255, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Available Memory:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(500, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "www."
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(363, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 26)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Display Timing:"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.WebBrowser1.TabIndex = 1595
        Me.WebBrowser1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'CreatePic9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1343, 40)
        Me.Controls.Add(Me.cmplayer1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreatePic9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PELNELIA INFO DISPLAY"
        Me.ToolTip1.SetToolTip(Me, "News Pelnelia Access." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acceso a Notcias mediante un Pelnelia.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DispPelnelia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigNextPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelCurrntPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopOperations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartOperations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
