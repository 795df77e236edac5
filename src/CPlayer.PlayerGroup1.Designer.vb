Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart65()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.SongFPanelClosebtn.BackColor = System.Drawing.Color.Transparent
        Me.SongFPanelClosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SongFPanelClosebtn.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.SongFPanelClosebtn.Location = New System.Drawing.Point(424, 577)
        Me.SongFPanelClosebtn.Name = "SongFPanelClosebtn"
        Me.SongFPanelClosebtn.Size = New System.Drawing.Size(16, 16)
        Me.SongFPanelClosebtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SongFPanelClosebtn.TabIndex = 1582
        Me.SongFPanelClosebtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SongFPanelClosebtn, "Close Menu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú")
        '
        'Button150
        '
        Me.Button150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button150.Location = New System.Drawing.Point(0, 571)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(868, 1)
        Me.Button150.TabIndex = 1475
        Me.Button150.UseVisualStyleBackColor = True
        '
        'AutomaticSProgRepeat
        '
        Me.AutomaticSProgRepeat.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutomaticSProgRepeat.AutoSize = True
        Me.AutomaticSProgRepeat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AutomaticSProgRepeat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AutomaticSProgRepeat.Location = New System.Drawing.Point(398, 149)
        Me.AutomaticSProgRepeat.Name = "AutomaticSProgRepeat"
        Me.AutomaticSProgRepeat.Size = New System.Drawing.Size(13, 12)
        Me.AutomaticSProgRepeat.TabIndex = 1465
        Me.AutomaticSProgRepeat.UseVisualStyleBackColor = True
        Me.AutomaticSProgRepeat.Visible = False
        '
        'Button153
        '
        Me.Button153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button153.Location = New System.Drawing.Point(0, 212)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(868, 1)
        Me.Button153.TabIndex = 1444
        Me.Button153.UseVisualStyleBackColor = True
        '
        'UpForTimeFuntions
        '
        Me.UpForTimeFuntions.BackColor = System.Drawing.Color.Transparent
        Me.UpForTimeFuntions.BackgroundImage = Global.PELNELIA.My.Resources.Resources.application_get
        Me.UpForTimeFuntions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpForTimeFuntions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpForTimeFuntions.Location = New System.Drawing.Point(424, -6)
        Me.UpForTimeFuntions.Name = "UpForTimeFuntions"
        Me.UpForTimeFuntions.Size = New System.Drawing.Size(16, 16)
        Me.UpForTimeFuntions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpForTimeFuntions.TabIndex = 1574
        Me.UpForTimeFuntions.TabStop = False
        Me.ToolTip2.SetToolTip(Me.UpForTimeFuntions, "Minimize Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar Opciones.")
        Me.UpForTimeFuntions.Visible = False
        '
        'DownForTimeFuntions
        '
        Me.DownForTimeFuntions.BackColor = System.Drawing.Color.Transparent
        Me.DownForTimeFuntions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DownForTimeFuntions.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.DownForTimeFuntions.Location = New System.Drawing.Point(424, -6)
        Me.DownForTimeFuntions.Name = "DownForTimeFuntions"
        Me.DownForTimeFuntions.Size = New System.Drawing.Size(16, 16)
        Me.DownForTimeFuntions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DownForTimeFuntions.TabIndex = 1575
        Me.DownForTimeFuntions.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DownForTimeFuntions, "Maximize Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximizar Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DownForTimeFuntions.Visible = False
        '
        'PlayerGroup1
        '
        Me.PlayerGroup1.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup1.Controls.Add(Me.StartGallery)
        Me.PlayerGroup1.Controls.Add(Me.CueSong)
        Me.PlayerGroup1.Controls.Add(Me.StopGallery)
        Me.PlayerGroup1.Controls.Add(Me.GroupUp)
        Me.PlayerGroup1.Controls.Add(Me.ProgressBar1)
        Me.PlayerGroup1.Controls.Add(Me.cmplayer1)
        Me.PlayerGroup1.Controls.Add(Me.mfLabel1)
        Me.PlayerGroup1.Controls.Add(Me.faLabel1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1raiser)
        Me.PlayerGroup1.Controls.Add(Me.GotoWebPage1)
        Me.PlayerGroup1.Controls.Add(Me.HideWebPgBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchPicfiles1)
        Me.PlayerGroup1.Controls.Add(Me.ViewWebBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchFiles)
        Me.PlayerGroup1.Controls.Add(Me.playerView1)
        Me.PlayerGroup1.Controls.Add(Me.playerhide1)
        Me.PlayerGroup1.Controls.Add(Me.webpage1Zoom1)
        Me.PlayerGroup1.Controls.Add(Me.songsearch)
        Me.PlayerGroup1.Controls.Add(Me.Groupdown)
        Me.PlayerGroup1.Controls.Add(Me.plyerPCbox)
        Me.PlayerGroup1.Controls.Add(Me.InfoBox1)
        Me.PlayerGroup1.Controls.Add(Me.PlayStime)
        Me.PlayerGroup1.Controls.Add(Me.fintimetxt)
        Me.PlayerGroup1.Controls.Add(Me.TCount)
        Me.PlayerGroup1.Controls.Add(Me.songinMin1)
        Me.PlayerGroup1.Controls.Add(Me.songMinleft1)
        Me.PlayerGroup1.Controls.Add(Me.playergrpcontrls)
        Me.PlayerGroup1.Controls.Add(Me.PicQuick1)
        Me.PlayerGroup1.ForeColor = System.Drawing.Color.Black
        Me.PlayerGroup1.Location = New System.Drawing.Point(0, 291)
        Me.PlayerGroup1.Name = "PlayerGroup1"
        Me.PlayerGroup1.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup1.TabIndex = 1008
        Me.PlayerGroup1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup1, "Drag Player to desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la " & _
        "localidad deseada.")
        '
        'StartGallery
        '
        Me.StartGallery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartGallery.Image = Global.PELNELIA.My.Resources.Resources.action_add_16xSM
        Me.StartGallery.Location = New System.Drawing.Point(203, 177)
        Me.StartGallery.Name = "StartGallery"
        Me.StartGallery.Size = New System.Drawing.Size(10, 11)
        Me.StartGallery.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartGallery.TabIndex = 1604
        Me.StartGallery.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StartGallery, "Pelnelia to Start the Picture Gallery." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ha" & _
        "cer Pelnelia para comenzar la Galería de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CueSong
        '
        Me.CueSong.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CueSong.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.CueSong.Location = New System.Drawing.Point(16, 178)
        Me.CueSong.Name = "CueSong"
        Me.CueSong.Size = New System.Drawing.Size(10, 10)
        Me.CueSong.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CueSong.TabIndex = 1604
        Me.CueSong.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CueSong, "Pelnelia to Cue a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H" & _
        "acer Pelnelia para Programar una selección para escuchar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StopGallery
        '
        Me.StopGallery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopGallery.Image = Global.PELNELIA.My.Resources.Resources.Small_227
        Me.StopGallery.Location = New System.Drawing.Point(192, 177)
        Me.StopGallery.Name = "StopGallery"
        Me.StopGallery.Size = New System.Drawing.Size(10, 11)
        Me.StopGallery.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopGallery.TabIndex = 1603
        Me.StopGallery.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StopGallery, "Pelnelia to Stop the Picture Gallery." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ha" & _
        "cer Pelnelia para detener la Galería de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupUp
        '
        Me.GroupUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp.Location = New System.Drawing.Point(3, 177)
        Me.GroupUp.Name = "GroupUp"
        Me.GroupUp.Size = New System.Drawing.Size(12, 12)
        Me.GroupUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp.TabIndex = 1597
        Me.GroupUp.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp, "Minimize the Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1000
        Me.ProgressBar1.Maximum = 1000000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.ProgressBar1, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(3, 41)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(211, 125)
        Me.cmplayer1.TabIndex = 1248
        Me.ToolTip1.SetToolTip(Me.cmplayer1, "Selection Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video de la Selección.")
        '
        'mfLabel1
        '
        Me.mfLabel1.AutoEllipsis = True
        Me.mfLabel1.AutoSize = True
        Me.mfLabel1.BackColor = System.Drawing.Color.Transparent
        Me.mfLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel1.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel1.Name = "mfLabel1"
        Me.mfLabel1.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel1.TabIndex = 1595
        Me.mfLabel1.Text = "MF"
        Me.mfLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel1.Visible = False
        '
        'faLabel1
        '
        Me.faLabel1.AutoEllipsis = True
        Me.faLabel1.AutoSize = True
        Me.faLabel1.BackColor = System.Drawing.Color.Transparent
        Me.faLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel1.Location = New System.Drawing.Point(45, 105)
        Me.faLabel1.Name = "faLabel1"
        Me.faLabel1.Size = New System.Drawing.Size(15, 13)
        Me.faLabel1.TabIndex = 1594
        Me.faLabel1.Text = "FA"
        Me.faLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel1.Visible = False
        '
        'volumeminzer1
        '
        Me.volumeminzer1.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer1.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer1.Name = "volumeminzer1"
        Me.volumeminzer1.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1.TabIndex = 1191
        Me.volumeminzer1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer1, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente.")
        '
        'volumeminzer1raiser
        '
        Me.volumeminzer1raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer1raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer1raiser.Name = "volumeminzer1raiser"
        Me.volumeminzer1raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer1raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1raiser.TabIndex = 1205
        Me.volumeminzer1raiser.TabStop = False
        Me.volumeminzer1raiser.Tag = "Raise Volume"
        Me.ToolTip2.SetToolTip(Me.volumeminzer1raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente.")
        '
        'GotoWebPage1
        '
        Me.GotoWebPage1.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage1.FlatAppearance.BorderSize = 0
        Me.GotoWebPage1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage1.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage1.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage1.Name = "GotoWebPage1"
        Me.GotoWebPage1.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage1.TabIndex = 1126
        Me.ToolTip2.SetToolTip(Me.GotoWebPage1, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GotoWebPage1.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw1
        '
        Me.HideWebPgBrw1.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw1.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw1.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw1.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw1.Name = "HideWebPgBrw1"
        Me.HideWebPgBrw1.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw1.TabIndex = 1125
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw1, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw1.UseVisualStyleBackColor = False
        '
        'SearchPicfiles1
        '
        Me.SearchPicfiles1.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles1.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles1.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles1.Location = New System.Drawing.Point(23, 48)
        Me.SearchPicfiles1.Name = "SearchPicfiles1"
        Me.SearchPicfiles1.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles1.TabIndex = 1124
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles1, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles1.UseVisualStyleBackColor = False
        '
        'ViewWebBrw1
        '
        Me.ViewWebBrw1.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw1.Enabled = False
        Me.ViewWebBrw1.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw1.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw1.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw1.Name = "ViewWebBrw1"
        Me.ViewWebBrw1.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw1.TabIndex = 1116
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw1, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw1.UseVisualStyleBackColor = False
        '
        'SearchFiles
        '
        Me.SearchFiles.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles.FlatAppearance.BorderSize = 0
        Me.SearchFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles.Location = New System.Drawing.Point(7, 48)
        Me.SearchFiles.Name = "SearchFiles"
        Me.SearchFiles.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles.TabIndex = 1065
        Me.ToolTip2.SetToolTip(Me.SearchFiles, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles.UseVisualStyleBackColor = False
        '
        'playerView1
        '
        Me.playerView1.BackColor = System.Drawing.Color.Transparent
        Me.playerView1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView1.FlatAppearance.BorderSize = 0
        Me.playerView1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView1.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView1.Location = New System.Drawing.Point(79, 48)
        Me.playerView1.Name = "playerView1"
        Me.playerView1.Size = New System.Drawing.Size(15, 15)
        Me.playerView1.TabIndex = 876
        Me.ToolTip2.SetToolTip(Me.playerView1, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView1.UseVisualStyleBackColor = False
        '
        'playerhide1
        '
        Me.playerhide1.BackColor = System.Drawing.Color.Transparent
        Me.playerhide1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.playerhide1.FlatAppearance.BorderSize = 0
        Me.playerhide1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide1.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide1.Location = New System.Drawing.Point(64, 48)
        Me.playerhide1.Name = "playerhide1"
        Me.playerhide1.Size = New System.Drawing.Size(15, 15)
        Me.playerhide1.TabIndex = 455
        Me.ToolTip2.SetToolTip(Me.playerhide1, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide1.UseVisualStyleBackColor = False
        '
        'webpage1Zoom1
        '
        Me.webpage1Zoom1.BackColor = System.Drawing.Color.Transparent
        Me.webpage1Zoom1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage1Zoom1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage1Zoom1.FlatAppearance.BorderSize = 0
        Me.webpage1Zoom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage1Zoom1.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage1Zoom1.Location = New System.Drawing.Point(195, 49)
        Me.webpage1Zoom1.Name = "webpage1Zoom1"
        Me.webpage1Zoom1.Size = New System.Drawing.Size(15, 15)
        Me.webpage1Zoom1.TabIndex = 988
        Me.ToolTip2.SetToolTip(Me.webpage1Zoom1, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.webpage1Zoom1.UseVisualStyleBackColor = False
        '
        'songsearch
        '
        Me.songsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch.Location = New System.Drawing.Point(44, 48)
        Me.songsearch.Name = "songsearch"
        Me.songsearch.Size = New System.Drawing.Size(16, 16)
        Me.songsearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch.TabIndex = 1237
        Me.songsearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'Groupdown
        '
        Me.Groupdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown.Name = "Groupdown"
        Me.Groupdown.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown.TabIndex = 1210
        Me.Groupdown.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'plyerPCbox
        '
        Me.plyerPCbox.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.plyerPCbox.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox.Name = "plyerPCbox"
        Me.plyerPCbox.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox.TabIndex = 1225
        Me.plyerPCbox.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox1
        '
        Me.InfoBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InfoBox1.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox1.ForeColor = System.Drawing.Color.Olive
        Me.InfoBox1.Location = New System.Drawing.Point(28, 173)
        Me.InfoBox1.Name = "InfoBox1"
        Me.InfoBox1.Size = New System.Drawing.Size(163, 19)
        Me.InfoBox1.TabIndex = 1591
        Me.InfoBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox1, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corrien" & _
        "te de la selección.")
        Me.InfoBox1.UseVisualStyleBackColor = False
        '
        'PlayStime
        '
        Me.PlayStime.AutoEllipsis = True
        Me.PlayStime.AutoSize = True
        Me.PlayStime.BackColor = System.Drawing.Color.Transparent
        Me.PlayStime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime.ForeColor = System.Drawing.Color.White
        Me.PlayStime.Location = New System.Drawing.Point(98, 176)
        Me.PlayStime.Name = "PlayStime"
        Me.PlayStime.Size = New System.Drawing.Size(2, 13)
        Me.PlayStime.TabIndex = 1234
        Me.PlayStime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de " & _
                "la selección en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt
        '
        Me.fintimetxt.AutoEllipsis = True
        Me.fintimetxt.AutoSize = True
        Me.fintimetxt.BackColor = System.Drawing.Color.Transparent
        Me.fintimetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt.ForeColor = System.Drawing.Color.White
        Me.fintimetxt.Location = New System.Drawing.Point(128, 176)
        Me.fintimetxt.Name = "fintimetxt"
        Me.fintimetxt.Size = New System.Drawing.Size(2, 13)
        Me.fintimetxt.TabIndex = 1238
        Me.fintimetxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiem" & _
                "po Programado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'TCount
        '
        Me.TCount.AutoEllipsis = True
        Me.TCount.AutoSize = True
        Me.TCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount.ForeColor = System.Drawing.Color.White
        Me.TCount.Location = New System.Drawing.Point(158, 176)
        Me.TCount.Name = "TCount"
        Me.TCount.Size = New System.Drawing.Size(2, 13)
        Me.TCount.TabIndex = 1236
        Me.TCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'songinMin1
        '
        Me.songinMin1.AutoEllipsis = True
        Me.songinMin1.AutoSize = True
        Me.songinMin1.BackColor = System.Drawing.Color.Transparent
        Me.songinMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin1.ForeColor = System.Drawing.Color.White
        Me.songinMin1.Location = New System.Drawing.Point(36, 176)
        Me.songinMin1.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin1.Name = "songinMin1"
        Me.songinMin1.Size = New System.Drawing.Size(2, 13)
        Me.songinMin1.TabIndex = 1592
        Me.songinMin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin1, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selecc" & _
                "ión.")
        '
        'songMinleft1
        '
        Me.songMinleft1.AutoEllipsis = True
        Me.songMinleft1.AutoSize = True
        Me.songMinleft1.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft1.ForeColor = System.Drawing.Color.White
        Me.songMinleft1.Location = New System.Drawing.Point(67, 176)
        Me.songMinleft1.Name = "songMinleft1"
        Me.songMinleft1.Size = New System.Drawing.Size(2, 13)
        Me.songMinleft1.TabIndex = 1593
        Me.songMinleft1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft1, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restant" & _
                "e de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playergrpcontrls
        '
        Me.playergrpcontrls.Controls.Add(Me.ClearPlaylist)
        Me.playergrpcontrls.Controls.Add(Me.RemoveAllSelec)
        Me.playergrpcontrls.Controls.Add(Me.ModeBtn)
        Me.playergrpcontrls.Controls.Add(Me.fowardselec1)
        Me.playergrpcontrls.Controls.Add(Me.backselec1)
        Me.playergrpcontrls.Controls.Add(Me.stopselec)
        Me.playergrpcontrls.Controls.Add(Me.playselec1)
        Me.playergrpcontrls.Controls.Add(Me.Unpause1)
        Me.playergrpcontrls.Controls.Add(Me.Pause1)
        Me.playergrpcontrls.Controls.Add(Me.Seleclist)
        Me.playergrpcontrls.Controls.Add(Me.BackgArt)
        Me.playergrpcontrls.Controls.Add(Me.ElimNateAllSelec)
        Me.playergrpcontrls.Controls.Add(Me.srchnum)
        Me.playergrpcontrls.Controls.Add(Me.search)
        Me.playergrpcontrls.Controls.Add(Me.Go)
        Me.playergrpcontrls.Controls.Add(Me.MuteCB1)
        Me.playergrpcontrls.Controls.Add(Me.CheckBoxPly1AutVol)
        Me.playergrpcontrls.Controls.Add(Me.songsearcherup)
        Me.playergrpcontrls.Controls.Add(Me.SrchAutoPlay)
        Me.playergrpcontrls.Controls.Add(Me.RepeatCB1)
        Me.playergrpcontrls.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls.Name = "playergrpcontrls"
        Me.playergrpcontrls.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls.TabIndex = 1206
        Me.playergrpcontrls.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls, resources.GetString("playergrpcontrls.ToolTip"))
        '
        'ClearPlaylist
        '
        Me.ClearPlaylist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlaylist.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlaylist.Location = New System.Drawing.Point(195, 13)
        Me.ClearPlaylist.Name = "ClearPlaylist"
        Me.ClearPlaylist.Size = New System.Drawing.Size(18, 19)
        Me.ClearPlaylist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlaylist.TabIndex = 1605
        Me.ClearPlaylist.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClearPlaylist, "Pelnelia to Erase the Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer" & _
        " Pelnelia para Borrar el Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RemoveAllSelec
        '
        Me.RemoveAllSelec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelec.Image = Global.PELNELIA.My.Resources.Resources.hp_mediaplayera
        Me.RemoveAllSelec.Location = New System.Drawing.Point(177, 13)
        Me.RemoveAllSelec.Name = "RemoveAllSelec"
        Me.RemoveAllSelec.Size = New System.Drawing.Size(17, 18)
        Me.RemoveAllSelec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec.TabIndex = 1602
        Me.RemoveAllSelec.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec, "Expand the Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad" & _
                " deseada.")
        '
        'ModeBtn
        '
        Me.ModeBtn.AutoSize = True
        Me.ModeBtn.BackColor = System.Drawing.Color.Black
        Me.ModeBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ModeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModeBtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeBtn.Location = New System.Drawing.Point(3, 14)
        Me.ModeBtn.Name = "ModeBtn"
        Me.ModeBtn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ModeBtn.Size = New System.Drawing.Size(29, 17)
        Me.ModeBtn.TabIndex = 1601
        Me.ModeBtn.Text = "S"
        Me.ToolTip1.SetToolTip(Me.ModeBtn, "Random Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciones al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ModeBtn.UseVisualStyleBackColor = False
        '
        'fowardselec1
        '
        Me.fowardselec1.BackColor = System.Drawing.Color.Transparent
        Me.fowardselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec1.Enabled = False
        Me.fowardselec1.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec1.Location = New System.Drawing.Point(158, 14)
        Me.fowardselec1.Name = "fowardselec1"
        Me.fowardselec1.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec1.TabIndex = 1600
        Me.fowardselec1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec1, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'backselec1
        '
        Me.backselec1.BackColor = System.Drawing.Color.Transparent
        Me.backselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec1.Enabled = False
        Me.backselec1.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec1.Location = New System.Drawing.Point(104, 14)
        Me.backselec1.Name = "backselec1"
        Me.backselec1.Size = New System.Drawing.Size(16, 16)
        Me.backselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec1.TabIndex = 1599
        Me.backselec1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec1, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'stopselec
        '
        Me.stopselec.BackColor = System.Drawing.Color.Black
        Me.stopselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec.Location = New System.Drawing.Point(86, 14)
        Me.stopselec.Name = "stopselec"
        Me.stopselec.Size = New System.Drawing.Size(16, 16)
        Me.stopselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec.TabIndex = 430
        Me.stopselec.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'playselec1
        '
        Me.playselec1.BackColor = System.Drawing.Color.Black
        Me.playselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec1.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec1.Location = New System.Drawing.Point(140, 14)
        Me.playselec1.Name = "playselec1"
        Me.playselec1.Size = New System.Drawing.Size(16, 16)
        Me.playselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec1.TabIndex = 428
        Me.playselec1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec1, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha el Reproductor.")
        '
        'Unpause1
        '
        Me.Unpause1.BackColor = System.Drawing.Color.Black
        Me.Unpause1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause1.Enabled = False
        Me.Unpause1.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause1.Location = New System.Drawing.Point(122, 14)
        Me.Unpause1.Name = "Unpause1"
        Me.Unpause1.Size = New System.Drawing.Size(16, 16)
        Me.Unpause1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause1.TabIndex = 1211
        Me.Unpause1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Unpause1, "Resume Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Continuar Reproduciendo.")
        '
        'Pause1
        '
        Me.Pause1.BackColor = System.Drawing.Color.Black
        Me.Pause1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause1.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause1.Location = New System.Drawing.Point(122, 14)
        Me.Pause1.Name = "Pause1"
        Me.Pause1.Size = New System.Drawing.Size(16, 16)
        Me.Pause1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause1.TabIndex = 1210
        Me.Pause1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pause1, "Pause the Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar el Reproductor.")
        '
        'Seleclist
        '
        Me.Seleclist.BackColor = System.Drawing.Color.Black
        Me.Seleclist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Seleclist.Image = Global.PELNELIA.My.Resources.Resources.OpenFileDialog_692a
        Me.Seleclist.Location = New System.Drawing.Point(68, 13)
        Me.Seleclist.Name = "Seleclist"
        Me.Seleclist.Size = New System.Drawing.Size(16, 18)
        Me.Seleclist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Seleclist.TabIndex = 427
        Me.Seleclist.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Seleclist, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'BackgArt
        '
        Me.BackgArt.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgArt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackgArt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackgArt.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackgArt.ForeColor = System.Drawing.Color.Silver
        Me.BackgArt.Location = New System.Drawing.Point(65, 21)
        Me.BackgArt.Name = "BackgArt"
        Me.BackgArt.Size = New System.Drawing.Size(111, 2)
        Me.BackgArt.TabIndex = 1598
        Me.BackgArt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackgArt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.BackgArt, "Search for Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecciones.")
        Me.ToolTip2.SetToolTip(Me.BackgArt, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BackgArt.UseVisualStyleBackColor = False
        '
        'ElimNateAllSelec
        '
        Me.ElimNateAllSelec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec.Name = "ElimNateAllSelec"
        Me.ElimNateAllSelec.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec.TabIndex = 1247
        Me.ElimNateAllSelec.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum
        '
        Me.srchnum.BackColor = System.Drawing.Color.Khaki
        Me.srchnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum.Location = New System.Drawing.Point(124, 44)
        Me.srchnum.Name = "srchnum"
        Me.srchnum.Size = New System.Drawing.Size(36, 20)
        Me.srchnum.TabIndex = 1246
        '
        'search
        '
        Me.search.BackColor = System.Drawing.Color.Peru
        Me.search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search.Location = New System.Drawing.Point(17, 44)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(100, 20)
        Me.search.TabIndex = 1246
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.Color.Transparent
        Me.Go.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go.FlatAppearance.BorderSize = 0
        Me.Go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go.Location = New System.Drawing.Point(5, 49)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(10, 11)
        Me.Go.TabIndex = 1237
        Me.Go.UseVisualStyleBackColor = False
        '
        'MuteCB1
        '
        Me.MuteCB1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB1.AutoSize = True
        Me.MuteCB1.BackColor = System.Drawing.Color.Black
        Me.MuteCB1.FlatAppearance.BorderSize = 0
        Me.MuteCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB1.ForeColor = System.Drawing.Color.White
        Me.MuteCB1.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB1.Name = "MuteCB1"
        Me.MuteCB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB1.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB1.TabIndex = 1003
        Me.MuteCB1.Text = "Mute Selection"
        Me.ToolTip2.SetToolTip(Me.MuteCB1, "Silenciar Selección.")
        Me.MuteCB1.UseVisualStyleBackColor = False
        '
        'CheckBoxPly1AutVol
        '
        Me.CheckBoxPly1AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly1AutVol.AutoSize = True
        Me.CheckBoxPly1AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly1AutVol.FlatAppearance.BorderSize = 0
        Me.CheckBoxPly1AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly1AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly1AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly1AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly1AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly1AutVol.Name = "CheckBoxPly1AutVol"
        Me.CheckBoxPly1AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly1AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly1AutVol.TabIndex = 1184
        Me.CheckBoxPly1AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly1AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly1AutVol.UseVisualStyleBackColor = False
        '
        'songsearcherup
        '
        Me.songsearcherup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup.Name = "songsearcherup"
        Me.songsearcherup.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup.TabIndex = 1238
        Me.songsearcherup.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás.")
        '
        'SrchAutoPlay
        '
        Me.SrchAutoPlay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SrchAutoPlay.AutoSize = True
        Me.SrchAutoPlay.BackColor = System.Drawing.Color.Black
        Me.SrchAutoPlay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SrchAutoPlay.FlatAppearance.BorderSize = 0
        Me.SrchAutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchAutoPlay.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchAutoPlay.ForeColor = System.Drawing.Color.White
        Me.SrchAutoPlay.Location = New System.Drawing.Point(168, -21)
        Me.SrchAutoPlay.Name = "SrchAutoPlay"
        Me.SrchAutoPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrchAutoPlay.Size = New System.Drawing.Size(12, 11)
        Me.SrchAutoPlay.TabIndex = 1244
        Me.SrchAutoPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.SrchAutoPlay, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.SrchAutoPlay.UseVisualStyleBackColor = False
        '
        'RepeatCB1
        '
        Me.RepeatCB1.AutoSize = True
        Me.RepeatCB1.BackColor = System.Drawing.Color.Black
        Me.RepeatCB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RepeatCB1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RepeatCB1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB1.Location = New System.Drawing.Point(31, 14)
        Me.RepeatCB1.Name = "RepeatCB1"
        Me.RepeatCB1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RepeatCB1.Size = New System.Drawing.Size(30, 17)
        Me.RepeatCB1.TabIndex = 1249
        Me.RepeatCB1.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatCB1, "Repeat Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir la Selección.")
        Me.RepeatCB1.UseVisualStyleBackColor = False
        '
        'PicQuick1
        '
        Me.PicQuick1.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick1.Location = New System.Drawing.Point(2, 177)
        Me.PicQuick1.Name = "PicQuick1"
        Me.PicQuick1.Size = New System.Drawing.Size(12, 12)
        Me.PicQuick1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick1.TabIndex = 1247
        Me.PicQuick1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick1, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para se" & _
                "leccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor.")
        Me.PicQuick1.Visible = False
        '
        'PlayerGroup2
        '
        Me.PlayerGroup2.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup2.Controls.Add(Me.mfLabel2)
        Me.PlayerGroup2.Controls.Add(Me.faLabel2)
        Me.PlayerGroup2.Controls.Add(Me.playergrpcontrls2)
        Me.PlayerGroup2.Controls.Add(Me.volumeminzer2raiser)
        Me.PlayerGroup2.Controls.Add(Me.volumeminzer2)
        Me.PlayerGroup2.Controls.Add(Me.GotoWebPage2)
        Me.PlayerGroup2.Controls.Add(Me.HideWebPgBrw2)
        Me.PlayerGroup2.Controls.Add(Me.playerView2)
        Me.PlayerGroup2.Controls.Add(Me.ViewWebBrw2)
        Me.PlayerGroup2.Controls.Add(Me.playerhide2)
        Me.PlayerGroup2.Controls.Add(Me.SearchFiles2)
        Me.PlayerGroup2.Controls.Add(Me.webpage2zoom2)
        Me.PlayerGroup2.Controls.Add(Me.SearchPicfiles2)
        Me.PlayerGroup2.Controls.Add(Me.ProgressBar2)
        Me.PlayerGroup2.Controls.Add(Me.Groupdown2)
        Me.PlayerGroup2.Controls.Add(Me.plyerPCbox2)
        Me.PlayerGroup2.Controls.Add(Me.songsearch2)
        Me.PlayerGroup2.Controls.Add(Me.TrackBar2)
        Me.PlayerGroup2.Controls.Add(Me.InfoBox2)
        Me.PlayerGroup2.Controls.Add(Me.PlayStime2)
        Me.PlayerGroup2.Controls.Add(Me.fintimetxt2)
        Me.PlayerGroup2.Controls.Add(Me.TCount2)
        Me.PlayerGroup2.Controls.Add(Me.GroupUp2)
        Me.PlayerGroup2.Controls.Add(Me.songMinleft2)
        Me.PlayerGroup2.Controls.Add(Me.songinMin2)
        Me.PlayerGroup2.Controls.Add(Me.PicQuick2)
        Me.PlayerGroup2.Location = New System.Drawing.Point(217, 25)
        Me.PlayerGroup2.Name = "PlayerGroup2"
        Me.PlayerGroup2.Size = New System.Drawing.Size(217, 38)
        Me.PlayerGroup2.TabIndex = 1013
        Me.PlayerGroup2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup2, "Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arra" & _
                "stre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel2
        '
        Me.mfLabel2.AutoEllipsis = True
        Me.mfLabel2.AutoSize = True
        Me.mfLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel2.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel2.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel2.Name = "mfLabel2"
        Me.mfLabel2.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel2.TabIndex = 1596
        Me.mfLabel2.Text = "MF"
        Me.mfLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel2, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel2.Visible = False
        '
        'faLabel2
        '
        Me.faLabel2.AutoEllipsis = True
        Me.faLabel2.AutoSize = True
        Me.faLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel2.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel2.Location = New System.Drawing.Point(45, 105)
        Me.faLabel2.Name = "faLabel2"
        Me.faLabel2.Size = New System.Drawing.Size(15, 13)
        Me.faLabel2.TabIndex = 1595
        Me.faLabel2.Text = "FA"
        Me.faLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel2, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel2.Visible = False
        '
        'playergrpcontrls2
        '
        Me.playergrpcontrls2.Controls.Add(Me.ElimNateAllSelec2)
        Me.playergrpcontrls2.Controls.Add(Me.RepeatCB2)
        Me.playergrpcontrls2.Controls.Add(Me.MuteCB2)
        Me.playergrpcontrls2.Controls.Add(Me.srchnum2)
        Me.playergrpcontrls2.Controls.Add(Me.CheckBoxPly2AutVol)
        Me.playergrpcontrls2.Controls.Add(Me.RemoveAllSelec2)
        Me.playergrpcontrls2.Controls.Add(Me.Go2)
        Me.playergrpcontrls2.Controls.Add(Me.saveplaylist2)
        Me.playergrpcontrls2.Controls.Add(Me.openplaylist2)
        Me.playergrpcontrls2.Controls.Add(Me.Seleclist2)
        Me.playergrpcontrls2.Controls.Add(Me.search2)
    End Sub
End Class
