Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart68()
        '
        'SearchPicfiles4
        '
        Me.SearchPicfiles4.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles4.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles4.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles4.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles4.Name = "SearchPicfiles4"
        Me.SearchPicfiles4.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles4.TabIndex = 1136
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles4, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles4.UseVisualStyleBackColor = False
        '
        'SearchFiles4
        '
        Me.SearchFiles4.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles4.FlatAppearance.BorderSize = 0
        Me.SearchFiles4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles4.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles4.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles4.Name = "SearchFiles4"
        Me.SearchFiles4.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles4.TabIndex = 1135
        Me.ToolTip2.SetToolTip(Me.SearchFiles4, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles4.UseVisualStyleBackColor = False
        '
        'playerhide4
        '
        Me.playerhide4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide4.FlatAppearance.BorderSize = 0
        Me.playerhide4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide4.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide4.Location = New System.Drawing.Point(64, 48)
        Me.playerhide4.Name = "playerhide4"
        Me.playerhide4.Size = New System.Drawing.Size(15, 15)
        Me.playerhide4.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.playerhide4, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide4.UseVisualStyleBackColor = False
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.Black
        Me.TrackBar4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar4.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar4.Maximum = 100
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar4.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar4.TabIndex = 1026
        Me.TrackBar4.Tag = ""
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'webpage4zoom4
        '
        Me.webpage4zoom4.BackColor = System.Drawing.Color.Transparent
        Me.webpage4zoom4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage4zoom4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage4zoom4.FlatAppearance.BorderSize = 0
        Me.webpage4zoom4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage4zoom4.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage4zoom4.Location = New System.Drawing.Point(195, 49)
        Me.webpage4zoom4.Name = "webpage4zoom4"
        Me.webpage4zoom4.Size = New System.Drawing.Size(15, 15)
        Me.webpage4zoom4.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.webpage4zoom4, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage4zoom4.UseVisualStyleBackColor = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar4.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar4.MarqueeAnimationSpeed = 1000
        Me.ProgressBar4.Maximum = 1000000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar4.Step = 1
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 1023
        Me.ToolTip2.SetToolTip(Me.ProgressBar4, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Groupdown4
        '
        Me.Groupdown4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown4.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown4.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown4.Name = "Groupdown4"
        Me.Groupdown4.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown4.TabIndex = 1241
        Me.Groupdown4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown4, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch4
        '
        Me.songsearch4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch4.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch4.Location = New System.Drawing.Point(45, 48)
        Me.songsearch4.Name = "songsearch4"
        Me.songsearch4.Size = New System.Drawing.Size(16, 16)
        Me.songsearch4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch4.TabIndex = 1239
        Me.songsearch4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch4, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox4
        '
        Me.plyerPCbox4.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox4.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.plyerPCbox4.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox4.Name = "plyerPCbox4"
        Me.plyerPCbox4.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox4.TabIndex = 1225
        Me.plyerPCbox4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox4, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox4
        '
        Me.InfoBox4.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.InfoBox4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox4.ForeColor = System.Drawing.Color.White
        Me.InfoBox4.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox4.Name = "InfoBox4"
        Me.InfoBox4.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox4.TabIndex = 1595
        Me.InfoBox4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox4, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox4.UseVisualStyleBackColor = False
        '
        'TCount4
        '
        Me.TCount4.AutoEllipsis = True
        Me.TCount4.AutoSize = True
        Me.TCount4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount4.ForeColor = System.Drawing.Color.White
        Me.TCount4.Location = New System.Drawing.Point(186, 175)
        Me.TCount4.Name = "TCount4"
        Me.TCount4.Size = New System.Drawing.Size(2, 13)
        Me.TCount4.TabIndex = 1241
        Me.TCount4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount4, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt4
        '
        Me.fintimetxt4.AutoEllipsis = True
        Me.fintimetxt4.AutoSize = True
        Me.fintimetxt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt4.ForeColor = System.Drawing.Color.White
        Me.fintimetxt4.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt4.Name = "fintimetxt4"
        Me.fintimetxt4.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt4.TabIndex = 1245
        Me.fintimetxt4.Text = "S"
        Me.fintimetxt4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt4, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Pro" & _
                "gramado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'PlayStime4
        '
        Me.PlayStime4.AutoEllipsis = True
        Me.PlayStime4.AutoSize = True
        Me.PlayStime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime4.ForeColor = System.Drawing.Color.White
        Me.PlayStime4.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime4.Name = "PlayStime4"
        Me.PlayStime4.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime4.TabIndex = 1239
        Me.PlayStime4.Text = "S"
        Me.PlayStime4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime4, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en seg" & _
                "undos.")
        '
        'GroupUp4
        '
        Me.GroupUp4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp4.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp4.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp4.Name = "GroupUp4"
        Me.GroupUp4.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp4.TabIndex = 1241
        Me.GroupUp4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp4, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft4
        '
        Me.songMinleft4.AutoEllipsis = True
        Me.songMinleft4.AutoSize = True
        Me.songMinleft4.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft4.ForeColor = System.Drawing.Color.White
        Me.songMinleft4.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft4.Name = "songMinleft4"
        Me.songMinleft4.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft4.TabIndex = 1604
        Me.songMinleft4.Text = "M.SS"
        Me.songMinleft4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft4, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selección.")
        '
        'songinMin4
        '
        Me.songinMin4.AutoEllipsis = True
        Me.songinMin4.AutoSize = True
        Me.songinMin4.BackColor = System.Drawing.Color.Transparent
        Me.songinMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin4.ForeColor = System.Drawing.Color.White
        Me.songinMin4.Location = New System.Drawing.Point(36, 175)
        Me.songinMin4.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin4.Name = "songinMin4"
        Me.songinMin4.Size = New System.Drawing.Size(25, 13)
        Me.songinMin4.TabIndex = 1603
        Me.songinMin4.Text = "M.SS"
        Me.songinMin4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin4, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicQuick4
        '
        Me.PicQuick4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick4.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick4.Name = "PicQuick4"
        Me.PicQuick4.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick4.TabIndex = 1602
        Me.PicQuick4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick4, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia p" & _
                "ara seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerGroup5
        '
        Me.PlayerGroup5.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup5.Controls.Add(Me.mfLabel5)
        Me.PlayerGroup5.Controls.Add(Me.faLabel5)
        Me.PlayerGroup5.Controls.Add(Me.playergrpcontrls5)
        Me.PlayerGroup5.Controls.Add(Me.volumeminzer5raiser)
        Me.PlayerGroup5.Controls.Add(Me.volumeminzer5)
        Me.PlayerGroup5.Controls.Add(Me.SearchPicfiles5)
        Me.PlayerGroup5.Controls.Add(Me.SearchFiles5)
        Me.PlayerGroup5.Controls.Add(Me.GotoWebPage5)
        Me.PlayerGroup5.Controls.Add(Me.HideWebPgBrw5)
        Me.PlayerGroup5.Controls.Add(Me.playerView5)
        Me.PlayerGroup5.Controls.Add(Me.ViewWebBrw5)
        Me.PlayerGroup5.Controls.Add(Me.playerhide5)
        Me.PlayerGroup5.Controls.Add(Me.TrackBar5)
        Me.PlayerGroup5.Controls.Add(Me.webpage5zoom5)
        Me.PlayerGroup5.Controls.Add(Me.ProgressBar5)
        Me.PlayerGroup5.Controls.Add(Me.Groupdown5)
        Me.PlayerGroup5.Controls.Add(Me.songsearch5)
        Me.PlayerGroup5.Controls.Add(Me.plyerPCbox5)
        Me.PlayerGroup5.Controls.Add(Me.InfoBox5)
        Me.PlayerGroup5.Controls.Add(Me.TCount5)
        Me.PlayerGroup5.Controls.Add(Me.fintimetxt5)
        Me.PlayerGroup5.Controls.Add(Me.PlayStime5)
        Me.PlayerGroup5.Controls.Add(Me.GroupUp5)
        Me.PlayerGroup5.Controls.Add(Me.songMinleft5)
        Me.PlayerGroup5.Controls.Add(Me.songinMin5)
        Me.PlayerGroup5.Controls.Add(Me.PicQuick5)
        Me.PlayerGroup5.Location = New System.Drawing.Point(0, 329)
        Me.PlayerGroup5.Name = "PlayerGroup5"
        Me.PlayerGroup5.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup5.TabIndex = 1036
        Me.PlayerGroup5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup5, "Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel5
        '
        Me.mfLabel5.AutoEllipsis = True
        Me.mfLabel5.AutoSize = True
        Me.mfLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel5.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel5.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel5.Name = "mfLabel5"
        Me.mfLabel5.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel5.TabIndex = 1597
        Me.mfLabel5.Text = "MF"
        Me.mfLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel5, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel5.Visible = False
        '
        'faLabel5
        '
        Me.faLabel5.AutoEllipsis = True
        Me.faLabel5.AutoSize = True
        Me.faLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel5.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel5.Location = New System.Drawing.Point(45, 105)
        Me.faLabel5.Name = "faLabel5"
        Me.faLabel5.Size = New System.Drawing.Size(15, 13)
        Me.faLabel5.TabIndex = 1596
        Me.faLabel5.Text = "FA"
        Me.faLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel5, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel5.Visible = False
        '
        'playergrpcontrls5
        '
        Me.playergrpcontrls5.Controls.Add(Me.ElimNateAllSelec5)
        Me.playergrpcontrls5.Controls.Add(Me.srchnum5)
        Me.playergrpcontrls5.Controls.Add(Me.search5)
        Me.playergrpcontrls5.Controls.Add(Me.Go5)
        Me.playergrpcontrls5.Controls.Add(Me.RepeatCB5)
        Me.playergrpcontrls5.Controls.Add(Me.MuteCB5)
        Me.playergrpcontrls5.Controls.Add(Me.songsearcherup5)
        Me.playergrpcontrls5.Controls.Add(Me.CheckBoxPly5AutVol)
        Me.playergrpcontrls5.Controls.Add(Me.RemoveAllSelec5)
        Me.playergrpcontrls5.Controls.Add(Me.saveplaylist5)
        Me.playergrpcontrls5.Controls.Add(Me.openplaylist5)
        Me.playergrpcontrls5.Controls.Add(Me.backselec5)
        Me.playergrpcontrls5.Controls.Add(Me.fowardselec5)
        Me.playergrpcontrls5.Controls.Add(Me.selectlist5)
        Me.playergrpcontrls5.Controls.Add(Me.removeselec5)
        Me.playergrpcontrls5.Controls.Add(Me.playselec5)
        Me.playergrpcontrls5.Controls.Add(Me.stopselec5)
        Me.playergrpcontrls5.Controls.Add(Me.Unpause5)
        Me.playergrpcontrls5.Controls.Add(Me.Pause5)
        Me.playergrpcontrls5.Controls.Add(Me.srchautoplay5)
        Me.playergrpcontrls5.Controls.Add(Me.TranspGLbOff5)
        Me.playergrpcontrls5.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls5.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls5.Name = "playergrpcontrls5"
        Me.playergrpcontrls5.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls5.TabIndex = 1215
        Me.playergrpcontrls5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls5, "Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec5
        '
        Me.ElimNateAllSelec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec5.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec5.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec5.Name = "ElimNateAllSelec5"
        Me.ElimNateAllSelec5.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec5.TabIndex = 1252
        Me.ElimNateAllSelec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec5, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum5
        '
        Me.srchnum5.BackColor = System.Drawing.Color.Khaki
        Me.srchnum5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum5.Location = New System.Drawing.Point(124, 44)
        Me.srchnum5.Name = "srchnum5"
        Me.srchnum5.Size = New System.Drawing.Size(36, 20)
        Me.srchnum5.TabIndex = 1251
        '
        'search5
        '
        Me.search5.BackColor = System.Drawing.Color.Peru
        Me.search5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search5.Location = New System.Drawing.Point(17, 44)
        Me.search5.Name = "search5"
        Me.search5.Size = New System.Drawing.Size(100, 20)
        Me.search5.TabIndex = 1250
        '
        'Go5
        '
        Me.Go5.BackColor = System.Drawing.Color.Transparent
        Me.Go5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go5.FlatAppearance.BorderSize = 0
        Me.Go5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go5.Location = New System.Drawing.Point(4, 49)
        Me.Go5.Name = "Go5"
        Me.Go5.Size = New System.Drawing.Size(10, 11)
        Me.Go5.TabIndex = 1247
        Me.Go5.UseVisualStyleBackColor = False
        '
        'RepeatCB5
        '
        Me.RepeatCB5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB5.AutoSize = True
        Me.RepeatCB5.BackColor = System.Drawing.Color.Black
        Me.RepeatCB5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB5.ForeColor = System.Drawing.Color.White
        Me.RepeatCB5.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB5.Name = "RepeatCB5"
        Me.RepeatCB5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB5.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB5.TabIndex = 896
        Me.RepeatCB5.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB5, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB5.UseVisualStyleBackColor = False
        '
        'MuteCB5
        '
        Me.MuteCB5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB5.AutoSize = True
        Me.MuteCB5.BackColor = System.Drawing.Color.Black
        Me.MuteCB5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB5.ForeColor = System.Drawing.Color.White
        Me.MuteCB5.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB5.Name = "MuteCB5"
        Me.MuteCB5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB5.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB5.TabIndex = 1027
        Me.MuteCB5.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB5, "Silenciar Selección.")
        Me.MuteCB5.UseVisualStyleBackColor = False
        '
        'songsearcherup5
        '
        Me.songsearcherup5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup5.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup5.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup5.Name = "songsearcherup5"
        Me.songsearcherup5.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup5.TabIndex = 1248
        Me.songsearcherup5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup5, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly5AutVol
        '
        Me.CheckBoxPly5AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly5AutVol.AutoSize = True
        Me.CheckBoxPly5AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly5AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly5AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly5AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly5AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly5AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly5AutVol.Name = "CheckBoxPly5AutVol"
        Me.CheckBoxPly5AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly5AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly5AutVol.TabIndex = 1184
        Me.CheckBoxPly5AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly5AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly5AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec5
        '
        Me.RemoveAllSelec5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec5.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec5.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec5.Name = "RemoveAllSelec5"
        Me.RemoveAllSelec5.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec5.TabIndex = 1216
        Me.RemoveAllSelec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec5, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist5
        '
        Me.saveplaylist5.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist5.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist5.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist5.Name = "saveplaylist5"
        Me.saveplaylist5.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist5.TabIndex = 1214
        Me.saveplaylist5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist5, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'openplaylist5
        '
        Me.openplaylist5.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist5.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist5.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist5.Name = "openplaylist5"
        Me.openplaylist5.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist5.TabIndex = 1213
        Me.openplaylist5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist5, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'backselec5
        '
        Me.backselec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec5.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec5.Location = New System.Drawing.Point(76, 15)
        Me.backselec5.Name = "backselec5"
        Me.backselec5.Size = New System.Drawing.Size(16, 16)
        Me.backselec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec5.TabIndex = 1199
        Me.backselec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec5, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec5
        '
        Me.fowardselec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec5.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec5.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec5.Name = "fowardselec5"
        Me.fowardselec5.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec5.TabIndex = 1198
        Me.fowardselec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec5, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'selectlist5
        '
        Me.selectlist5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.selectlist5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.selectlist5.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.selectlist5.Location = New System.Drawing.Point(9, 15)
        Me.selectlist5.Name = "selectlist5"
        Me.selectlist5.Size = New System.Drawing.Size(16, 16)
        Me.selectlist5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selectlist5.TabIndex = 891
        Me.selectlist5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.selectlist5, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'removeselec5
        '
        Me.removeselec5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec5.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec5.Location = New System.Drawing.Point(168, 15)
        Me.removeselec5.Name = "removeselec5"
        Me.removeselec5.Size = New System.Drawing.Size(16, 16)
        Me.removeselec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec5.TabIndex = 893
        Me.removeselec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec5, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'playselec5
        '
        Me.playselec5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec5.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec5.Location = New System.Drawing.Point(99, 15)
        Me.playselec5.Name = "playselec5"
        Me.playselec5.Size = New System.Drawing.Size(16, 16)
        Me.playselec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec5.TabIndex = 892
        Me.playselec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec5, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        '
        'stopselec5
        '
        Me.stopselec5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec5.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec5.Location = New System.Drawing.Point(53, 15)
        Me.stopselec5.Name = "stopselec5"
        Me.stopselec5.Size = New System.Drawing.Size(16, 16)
        Me.stopselec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec5.TabIndex = 894
        Me.stopselec5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec5, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'Unpause5
        '
        Me.Unpause5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause5.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause5.Location = New System.Drawing.Point(100, 15)
        Me.Unpause5.Name = "Unpause5"
        Me.Unpause5.Size = New System.Drawing.Size(16, 16)
        Me.Unpause5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause5.TabIndex = 1216
        Me.Unpause5.TabStop = False
        Me.Unpause5.Visible = False
        '
        'Pause5
        '
        Me.Pause5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause5.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause5.Location = New System.Drawing.Point(100, 15)
        Me.Pause5.Name = "Pause5"
        Me.Pause5.Size = New System.Drawing.Size(16, 16)
        Me.Pause5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause5.TabIndex = 1216
        Me.Pause5.TabStop = False
        Me.Pause5.Visible = False
        '
        'srchautoplay5
        '
        Me.srchautoplay5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay5.AutoSize = True
        Me.srchautoplay5.BackColor = System.Drawing.Color.Black
        Me.srchautoplay5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay5.ForeColor = System.Drawing.Color.White
        Me.srchautoplay5.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay5.Name = "srchautoplay5"
        Me.srchautoplay5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay5.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay5.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay5, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay5.UseVisualStyleBackColor = False
        '
        'TranspGLbOff5
        '
        Me.TranspGLbOff5.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.TranspGLbOff5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff5.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff5.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff5.Name = "TranspGLbOff5"
        Me.TranspGLbOff5.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff5.TabIndex = 1597
        Me.TranspGLbOff5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.TranspGLbOff5.UseVisualStyleBackColor = False
        '
        'volumeminzer5raiser
        '
        Me.volumeminzer5raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer5raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer5raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer5raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer5raiser.Name = "volumeminzer5raiser"
        Me.volumeminzer5raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer5raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer5raiser.TabIndex = 1207
        Me.volumeminzer5raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer5raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SearchPicfiles5
        '
        Me.SearchPicfiles5.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles5.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles5.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles5.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles5.Name = "SearchPicfiles5"
        Me.SearchPicfiles5.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles5.TabIndex = 1136
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles5, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles5.UseVisualStyleBackColor = False
        '
        'SearchFiles5
        '
        Me.SearchFiles5.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles5.FlatAppearance.BorderSize = 0
        Me.SearchFiles5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles5.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles5.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles5.Name = "SearchFiles5"
        Me.SearchFiles5.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles5.TabIndex = 1135
        Me.ToolTip2.SetToolTip(Me.SearchFiles5, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles5.UseVisualStyleBackColor = False
        '
        'GotoWebPage5
        '
        Me.GotoWebPage5.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage5.FlatAppearance.BorderSize = 0
        Me.GotoWebPage5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage5.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage5.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage5.Name = "GotoWebPage5"
        Me.GotoWebPage5.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage5.TabIndex = 1134
        Me.ToolTip2.SetToolTip(Me.GotoWebPage5, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage5.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw5
        '
        Me.HideWebPgBrw5.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw5.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw5.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw5.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw5.Name = "HideWebPgBrw5"
        Me.HideWebPgBrw5.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw5.TabIndex = 1133
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw5, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw5.UseVisualStyleBackColor = False
        '
        'playerView5
        '
        Me.playerView5.BackColor = System.Drawing.Color.Transparent
        Me.playerView5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView5.FlatAppearance.BorderSize = 0
        Me.playerView5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView5.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView5.Location = New System.Drawing.Point(79, 48)
        Me.playerView5.Name = "playerView5"
        Me.playerView5.Size = New System.Drawing.Size(15, 15)
        Me.playerView5.TabIndex = 1132
        Me.ToolTip2.SetToolTip(Me.playerView5, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView5.UseVisualStyleBackColor = False
        '
        'ViewWebBrw5
        '
        Me.ViewWebBrw5.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw5.Enabled = False
        Me.ViewWebBrw5.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw5.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw5.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw5.Name = "ViewWebBrw5"
        Me.ViewWebBrw5.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw5.TabIndex = 1131
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw5, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw5.UseVisualStyleBackColor = False
        '
        'playerhide5
        '
        Me.playerhide5.BackColor = System.Drawing.Color.Transparent
        Me.playerhide5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide5.FlatAppearance.BorderSize = 0
        Me.playerhide5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide5.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide5.Location = New System.Drawing.Point(64, 48)
        Me.playerhide5.Name = "playerhide5"
        Me.playerhide5.Size = New System.Drawing.Size(15, 15)
        Me.playerhide5.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.playerhide5, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide5.UseVisualStyleBackColor = False
        '
        'webpage5zoom5
        '
        Me.webpage5zoom5.BackColor = System.Drawing.Color.Transparent
        Me.webpage5zoom5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage5zoom5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage5zoom5.FlatAppearance.BorderSize = 0
        Me.webpage5zoom5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage5zoom5.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage5zoom5.Location = New System.Drawing.Point(195, 49)
        Me.webpage5zoom5.Name = "webpage5zoom5"
        Me.webpage5zoom5.Size = New System.Drawing.Size(15, 15)
        Me.webpage5zoom5.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.webpage5zoom5, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage5zoom5.UseVisualStyleBackColor = False
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar5.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar5.MarqueeAnimationSpeed = 1000
        Me.ProgressBar5.Maximum = 1000000
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar5.Step = 1
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.TabIndex = 1023
        Me.ToolTip2.SetToolTip(Me.ProgressBar5, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Groupdown5
        '
        Me.Groupdown5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown5.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown5.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown5.Name = "Groupdown5"
        Me.Groupdown5.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown5.TabIndex = 1241
        Me.Groupdown5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown5, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch5
        '
        Me.songsearch5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch5.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch5.Location = New System.Drawing.Point(45, 48)
        Me.songsearch5.Name = "songsearch5"
        Me.songsearch5.Size = New System.Drawing.Size(16, 16)
        Me.songsearch5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch5.TabIndex = 1239
        Me.songsearch5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch5, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox5
        '
        Me.plyerPCbox5.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox5.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.plyerPCbox5.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox5.Name = "plyerPCbox5"
        Me.plyerPCbox5.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox5.TabIndex = 1225
        Me.plyerPCbox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox5, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox5
        '
        Me.InfoBox5.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.InfoBox5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox5.ForeColor = System.Drawing.Color.White
        Me.InfoBox5.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox5.Name = "InfoBox5"
        Me.InfoBox5.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox5.TabIndex = 1595
        Me.InfoBox5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox5, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox5.UseVisualStyleBackColor = False
        '
        'TCount5
        '
        Me.TCount5.AutoEllipsis = True
        Me.TCount5.AutoSize = True
        Me.TCount5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount5.ForeColor = System.Drawing.Color.White
        Me.TCount5.Location = New System.Drawing.Point(186, 175)
        Me.TCount5.Name = "TCount5"
        Me.TCount5.Size = New System.Drawing.Size(2, 13)
        Me.TCount5.TabIndex = 1241
        Me.TCount5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount5, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt5
        '
        Me.fintimetxt5.AutoEllipsis = True
        Me.fintimetxt5.AutoSize = True
        Me.fintimetxt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt5.ForeColor = System.Drawing.Color.White
        Me.fintimetxt5.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt5.Name = "fintimetxt5"
        Me.fintimetxt5.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt5.TabIndex = 1245
        Me.fintimetxt5.Text = "S"
        Me.fintimetxt5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt5, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Pro" & _
                "gramado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'PlayStime5
        '
        Me.PlayStime5.AutoEllipsis = True
        Me.PlayStime5.AutoSize = True
        Me.PlayStime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime5.ForeColor = System.Drawing.Color.White
        Me.PlayStime5.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime5.Name = "PlayStime5"
        Me.PlayStime5.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime5.TabIndex = 1239
        Me.PlayStime5.Text = "S"
        Me.PlayStime5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime5, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en seg" & _
                "undos.")
        '
        'GroupUp5
        '
        Me.GroupUp5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp5.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp5.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp5.Name = "GroupUp5"
        Me.GroupUp5.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp5.TabIndex = 1241
        Me.GroupUp5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp5, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft5
        '
        Me.songMinleft5.AutoEllipsis = True
        Me.songMinleft5.AutoSize = True
        Me.songMinleft5.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft5.ForeColor = System.Drawing.Color.White
        Me.songMinleft5.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft5.Name = "songMinleft5"
        Me.songMinleft5.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft5.TabIndex = 1604
        Me.songMinleft5.Text = "M.SS"
        Me.songMinleft5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft5, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selección.")
        '
        'songinMin5
        '
        Me.songinMin5.AutoEllipsis = True
        Me.songinMin5.AutoSize = True
        Me.songinMin5.BackColor = System.Drawing.Color.Transparent
        Me.songinMin5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin5.ForeColor = System.Drawing.Color.White
        Me.songinMin5.Location = New System.Drawing.Point(36, 175)
        Me.songinMin5.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin5.Name = "songinMin5"
        Me.songinMin5.Size = New System.Drawing.Size(25, 13)
        Me.songinMin5.TabIndex = 1603
        Me.songinMin5.Text = "M.SS"
        Me.songinMin5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
