Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart69()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.ToolTip1.SetToolTip(Me.songinMin5, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicQuick5.BackColor = System.Drawing.Color.Transparent
        Me.PicQuick5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick5.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick5.Name = "PicQuick5"
        Me.PicQuick5.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick5.TabIndex = 1599
        Me.PicQuick5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick5, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia p" & _
                "ara seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.volumeminzer5.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer5.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer5.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer5.Name = "volumeminzer5"
        Me.volumeminzer5.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer5.TabIndex = 1210
        Me.volumeminzer5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer5, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TrackBar5.BackColor = System.Drawing.Color.Black
        Me.TrackBar5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar5.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar5.Maximum = 100
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar5.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar5.TabIndex = 1207
        Me.TrackBar5.Tag = ""
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PlayerGroup6
        '
        Me.PlayerGroup6.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup6.Controls.Add(Me.mfLabel6)
        Me.PlayerGroup6.Controls.Add(Me.faLabel6)
        Me.PlayerGroup6.Controls.Add(Me.playergrpcontrls6)
        Me.PlayerGroup6.Controls.Add(Me.volumeminzer6raiser)
        Me.PlayerGroup6.Controls.Add(Me.volumeminzer6)
        Me.PlayerGroup6.Controls.Add(Me.SearchPicfiles6)
        Me.PlayerGroup6.Controls.Add(Me.SearchFiles6)
        Me.PlayerGroup6.Controls.Add(Me.GotoWebPage6)
        Me.PlayerGroup6.Controls.Add(Me.HideWebPgBrw6)
        Me.PlayerGroup6.Controls.Add(Me.playerView6)
        Me.PlayerGroup6.Controls.Add(Me.ViewWebBrw6)
        Me.PlayerGroup6.Controls.Add(Me.playerhide6)
        Me.PlayerGroup6.Controls.Add(Me.TrackBar6)
        Me.PlayerGroup6.Controls.Add(Me.webpage6zoom6)
        Me.PlayerGroup6.Controls.Add(Me.ProgressBar6)
        Me.PlayerGroup6.Controls.Add(Me.Groupdown6)
        Me.PlayerGroup6.Controls.Add(Me.songsearch6)
        Me.PlayerGroup6.Controls.Add(Me.plyerPCbox6)
        Me.PlayerGroup6.Controls.Add(Me.InfoBox6)
        Me.PlayerGroup6.Controls.Add(Me.TCount6)
        Me.PlayerGroup6.Controls.Add(Me.fintimetxt6)
        Me.PlayerGroup6.Controls.Add(Me.PlayStime6)
        Me.PlayerGroup6.Controls.Add(Me.GroupUp6)
        Me.PlayerGroup6.Controls.Add(Me.songMinleft6)
        Me.PlayerGroup6.Controls.Add(Me.songinMin6)
        Me.PlayerGroup6.Controls.Add(Me.PicQuick6)
        Me.PlayerGroup6.Location = New System.Drawing.Point(217, 329)
        Me.PlayerGroup6.Name = "PlayerGroup6"
        Me.PlayerGroup6.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup6.TabIndex = 1036
        Me.PlayerGroup6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup6, "Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel6
        '
        Me.mfLabel6.AutoEllipsis = True
        Me.mfLabel6.AutoSize = True
        Me.mfLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel6.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel6.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel6.Name = "mfLabel6"
        Me.mfLabel6.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel6.TabIndex = 1597
        Me.mfLabel6.Text = "MF"
        Me.mfLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel6, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel6.Visible = False
        '
        'faLabel6
        '
        Me.faLabel6.AutoEllipsis = True
        Me.faLabel6.AutoSize = True
        Me.faLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel6.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel6.Location = New System.Drawing.Point(45, 105)
        Me.faLabel6.Name = "faLabel6"
        Me.faLabel6.Size = New System.Drawing.Size(15, 13)
        Me.faLabel6.TabIndex = 1596
        Me.faLabel6.Text = "FA"
        Me.faLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel6, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel6.Visible = False
        '
        'playergrpcontrls6
        '
        Me.playergrpcontrls6.Controls.Add(Me.ElimNateAllSelec6)
        Me.playergrpcontrls6.Controls.Add(Me.srchnum6)
        Me.playergrpcontrls6.Controls.Add(Me.search6)
        Me.playergrpcontrls6.Controls.Add(Me.Go6)
        Me.playergrpcontrls6.Controls.Add(Me.RepeatCB6)
        Me.playergrpcontrls6.Controls.Add(Me.MuteCB6)
        Me.playergrpcontrls6.Controls.Add(Me.songsearcherup6)
        Me.playergrpcontrls6.Controls.Add(Me.CheckBoxPly6AutVol)
        Me.playergrpcontrls6.Controls.Add(Me.RemoveAllSelec6)
        Me.playergrpcontrls6.Controls.Add(Me.saveplaylist6)
        Me.playergrpcontrls6.Controls.Add(Me.openplaylist6)
        Me.playergrpcontrls6.Controls.Add(Me.backselec6)
        Me.playergrpcontrls6.Controls.Add(Me.fowardselec6)
        Me.playergrpcontrls6.Controls.Add(Me.Selectlist6)
        Me.playergrpcontrls6.Controls.Add(Me.removeselec6)
        Me.playergrpcontrls6.Controls.Add(Me.playselec6)
        Me.playergrpcontrls6.Controls.Add(Me.stopselec6)
        Me.playergrpcontrls6.Controls.Add(Me.Unpause6)
        Me.playergrpcontrls6.Controls.Add(Me.Pause6)
        Me.playergrpcontrls6.Controls.Add(Me.srchautoplay6)
        Me.playergrpcontrls6.Controls.Add(Me.TranspGLbOff6)
        Me.playergrpcontrls6.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls6.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls6.Name = "playergrpcontrls6"
        Me.playergrpcontrls6.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls6.TabIndex = 1215
        Me.playergrpcontrls6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls6, "Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec6
        '
        Me.ElimNateAllSelec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec6.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec6.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec6.Name = "ElimNateAllSelec6"
        Me.ElimNateAllSelec6.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec6.TabIndex = 1252
        Me.ElimNateAllSelec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec6, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum6
        '
        Me.srchnum6.BackColor = System.Drawing.Color.Khaki
        Me.srchnum6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum6.Location = New System.Drawing.Point(124, 44)
        Me.srchnum6.Name = "srchnum6"
        Me.srchnum6.Size = New System.Drawing.Size(36, 20)
        Me.srchnum6.TabIndex = 1251
        '
        'search6
        '
        Me.search6.BackColor = System.Drawing.Color.Peru
        Me.search6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search6.Location = New System.Drawing.Point(17, 44)
        Me.search6.Name = "search6"
        Me.search6.Size = New System.Drawing.Size(100, 20)
        Me.search6.TabIndex = 1250
        '
        'Go6
        '
        Me.Go6.BackColor = System.Drawing.Color.Transparent
        Me.Go6.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go6.FlatAppearance.BorderSize = 0
        Me.Go6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go6.Location = New System.Drawing.Point(4, 49)
        Me.Go6.Name = "Go6"
        Me.Go6.Size = New System.Drawing.Size(10, 11)
        Me.Go6.TabIndex = 1247
        Me.Go6.UseVisualStyleBackColor = False
        '
        'RepeatCB6
        '
        Me.RepeatCB6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB6.AutoSize = True
        Me.RepeatCB6.BackColor = System.Drawing.Color.Black
        Me.RepeatCB6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB6.ForeColor = System.Drawing.Color.White
        Me.RepeatCB6.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB6.Name = "RepeatCB6"
        Me.RepeatCB6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB6.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB6.TabIndex = 896
        Me.RepeatCB6.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB6, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB6.UseVisualStyleBackColor = False
        '
        'MuteCB6
        '
        Me.MuteCB6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB6.AutoSize = True
        Me.MuteCB6.BackColor = System.Drawing.Color.Black
        Me.MuteCB6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB6.ForeColor = System.Drawing.Color.White
        Me.MuteCB6.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB6.Name = "MuteCB6"
        Me.MuteCB6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB6.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB6.TabIndex = 1027
        Me.MuteCB6.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB6, "Silenciar Selección.")
        Me.MuteCB6.UseVisualStyleBackColor = False
        '
        'songsearcherup6
        '
        Me.songsearcherup6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup6.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup6.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup6.Name = "songsearcherup6"
        Me.songsearcherup6.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup6.TabIndex = 1248
        Me.songsearcherup6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup6, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly6AutVol
        '
        Me.CheckBoxPly6AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly6AutVol.AutoSize = True
        Me.CheckBoxPly6AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly6AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly6AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly6AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly6AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly6AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly6AutVol.Name = "CheckBoxPly6AutVol"
        Me.CheckBoxPly6AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly6AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly6AutVol.TabIndex = 1184
        Me.CheckBoxPly6AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly6AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly6AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec6
        '
        Me.RemoveAllSelec6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec6.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec6.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec6.Name = "RemoveAllSelec6"
        Me.RemoveAllSelec6.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec6.TabIndex = 1216
        Me.RemoveAllSelec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec6, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist6
        '
        Me.saveplaylist6.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist6.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist6.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist6.Name = "saveplaylist6"
        Me.saveplaylist6.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist6.TabIndex = 1214
        Me.saveplaylist6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist6, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'openplaylist6
        '
        Me.openplaylist6.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist6.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist6.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist6.Name = "openplaylist6"
        Me.openplaylist6.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist6.TabIndex = 1213
        Me.openplaylist6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist6, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'backselec6
        '
        Me.backselec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec6.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec6.Location = New System.Drawing.Point(76, 15)
        Me.backselec6.Name = "backselec6"
        Me.backselec6.Size = New System.Drawing.Size(16, 16)
        Me.backselec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec6.TabIndex = 1199
        Me.backselec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec6, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec6
        '
        Me.fowardselec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec6.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec6.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec6.Name = "fowardselec6"
        Me.fowardselec6.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec6.TabIndex = 1198
        Me.fowardselec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec6, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'Selectlist6
        '
        Me.Selectlist6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Selectlist6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selectlist6.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Selectlist6.Location = New System.Drawing.Point(9, 15)
        Me.Selectlist6.Name = "Selectlist6"
        Me.Selectlist6.Size = New System.Drawing.Size(16, 16)
        Me.Selectlist6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Selectlist6.TabIndex = 891
        Me.Selectlist6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Selectlist6, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'removeselec6
        '
        Me.removeselec6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec6.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec6.Location = New System.Drawing.Point(168, 15)
        Me.removeselec6.Name = "removeselec6"
        Me.removeselec6.Size = New System.Drawing.Size(16, 16)
        Me.removeselec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec6.TabIndex = 893
        Me.removeselec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec6, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'playselec6
        '
        Me.playselec6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec6.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec6.Location = New System.Drawing.Point(99, 15)
        Me.playselec6.Name = "playselec6"
        Me.playselec6.Size = New System.Drawing.Size(16, 16)
        Me.playselec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec6.TabIndex = 892
        Me.playselec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec6, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        '
        'stopselec6
        '
        Me.stopselec6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec6.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec6.Location = New System.Drawing.Point(53, 15)
        Me.stopselec6.Name = "stopselec6"
        Me.stopselec6.Size = New System.Drawing.Size(16, 16)
        Me.stopselec6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec6.TabIndex = 894
        Me.stopselec6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec6, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'Unpause6
        '
        Me.Unpause6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause6.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause6.Location = New System.Drawing.Point(100, 15)
        Me.Unpause6.Name = "Unpause6"
        Me.Unpause6.Size = New System.Drawing.Size(16, 16)
        Me.Unpause6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause6.TabIndex = 1216
        Me.Unpause6.TabStop = False
        Me.Unpause6.Visible = False
        '
        'Pause6
        '
        Me.Pause6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause6.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause6.Location = New System.Drawing.Point(100, 15)
        Me.Pause6.Name = "Pause6"
        Me.Pause6.Size = New System.Drawing.Size(16, 16)
        Me.Pause6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause6.TabIndex = 1216
        Me.Pause6.TabStop = False
        Me.Pause6.Visible = False
        '
        'srchautoplay6
        '
        Me.srchautoplay6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay6.AutoSize = True
        Me.srchautoplay6.BackColor = System.Drawing.Color.Black
        Me.srchautoplay6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay6.ForeColor = System.Drawing.Color.White
        Me.srchautoplay6.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay6.Name = "srchautoplay6"
        Me.srchautoplay6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay6.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay6.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay6, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay6.UseVisualStyleBackColor = False
        '
        'TranspGLbOff6
        '
        Me.TranspGLbOff6.BackColor = System.Drawing.Color.FromArgb(128, MOUSEEVENTF_MIDDLEUP, MOUSEEVENTF_MIDDLEUP)
        Me.TranspGLbOff6.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff6.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff6.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff6.Name = "TranspGLbOff6"
        Me.TranspGLbOff6.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff6.TabIndex = 1597
        Me.TranspGLbOff6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.TranspGLbOff6, resources.GetString("TranspGLbOff6.ToolTip"))
        Me.TranspGLbOff6.UseVisualStyleBackColor = False
        '
        'volumeminzer6raiser
        '
        Me.volumeminzer6raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer6raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer6raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer6raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer6raiser.Name = "volumeminzer6raiser"
        Me.volumeminzer6raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer6raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer6raiser.TabIndex = 1207
        Me.volumeminzer6raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer6raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'volumeminzer6
        '
        Me.volumeminzer6.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer6.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer6.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer6.Name = "volumeminzer6"
        Me.volumeminzer6.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer6.TabIndex = 1197
        Me.volumeminzer6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer6, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SearchPicfiles6
        '
        Me.SearchPicfiles6.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles6.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles6.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles6.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles6.Name = "SearchPicfiles6"
        Me.SearchPicfiles6.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles6.TabIndex = 1136
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles6, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles6.UseVisualStyleBackColor = False
        '
        'SearchFiles6
        '
        Me.SearchFiles6.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles6.FlatAppearance.BorderSize = 0
        Me.SearchFiles6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles6.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles6.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles6.Name = "SearchFiles6"
        Me.SearchFiles6.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles6.TabIndex = 1135
        Me.ToolTip2.SetToolTip(Me.SearchFiles6, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles6.UseVisualStyleBackColor = False
        '
        'GotoWebPage6
        '
        Me.GotoWebPage6.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage6.FlatAppearance.BorderSize = 0
        Me.GotoWebPage6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage6.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage6.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage6.Name = "GotoWebPage6"
        Me.GotoWebPage6.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage6.TabIndex = 1134
        Me.ToolTip2.SetToolTip(Me.GotoWebPage6, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage6.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw6
        '
        Me.HideWebPgBrw6.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw6.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw6.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw6.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw6.Name = "HideWebPgBrw6"
        Me.HideWebPgBrw6.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw6.TabIndex = 1133
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw6, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw6.UseVisualStyleBackColor = False
        '
        'playerView6
        '
        Me.playerView6.BackColor = System.Drawing.Color.Transparent
        Me.playerView6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView6.FlatAppearance.BorderSize = 0
        Me.playerView6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView6.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView6.Location = New System.Drawing.Point(79, 48)
        Me.playerView6.Name = "playerView6"
        Me.playerView6.Size = New System.Drawing.Size(15, 15)
        Me.playerView6.TabIndex = 1132
        Me.ToolTip2.SetToolTip(Me.playerView6, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView6.UseVisualStyleBackColor = False
        '
        'ViewWebBrw6
        '
        Me.ViewWebBrw6.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw6.Enabled = False
        Me.ViewWebBrw6.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw6.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw6.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw6.Name = "ViewWebBrw6"
        Me.ViewWebBrw6.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw6.TabIndex = 1131
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw6, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw6.UseVisualStyleBackColor = False
        '
        'playerhide6
        '
        Me.playerhide6.BackColor = System.Drawing.Color.Transparent
        Me.playerhide6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide6.FlatAppearance.BorderSize = 0
        Me.playerhide6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide6.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEUP, 48)
        Me.playerhide6.Name = "playerhide6"
        Me.playerhide6.Size = New System.Drawing.Size(15, 15)
        Me.playerhide6.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.playerhide6, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide6.UseVisualStyleBackColor = False
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.Color.Black
        Me.TrackBar6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar6.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar6.Maximum = 100
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar6.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar6.TabIndex = 1026
        Me.TrackBar6.Tag = ""
        Me.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'webpage6zoom6
        '
        Me.webpage6zoom6.BackColor = System.Drawing.Color.Transparent
        Me.webpage6zoom6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage6zoom6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage6zoom6.FlatAppearance.BorderSize = 0
        Me.webpage6zoom6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage6zoom6.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage6zoom6.Location = New System.Drawing.Point(195, 49)
        Me.webpage6zoom6.Name = "webpage6zoom6"
        Me.webpage6zoom6.Size = New System.Drawing.Size(15, 15)
        Me.webpage6zoom6.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.webpage6zoom6, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage6zoom6.UseVisualStyleBackColor = False
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar6.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar6.MarqueeAnimationSpeed = 1000
        Me.ProgressBar6.Maximum = 1000000
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.TabIndex = 1023
        Me.ToolTip2.SetToolTip(Me.ProgressBar6, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Groupdown6
        '
        Me.Groupdown6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown6.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown6.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown6.Name = "Groupdown6"
        Me.Groupdown6.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown6.TabIndex = 1241
        Me.Groupdown6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown6, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch6
        '
        Me.songsearch6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch6.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch6.Location = New System.Drawing.Point(45, 48)
        Me.songsearch6.Name = "songsearch6"
        Me.songsearch6.Size = New System.Drawing.Size(16, 16)
        Me.songsearch6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch6.TabIndex = 1239
        Me.songsearch6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch6, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox6
        '
        Me.plyerPCbox6.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox6.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.plyerPCbox6.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox6.Name = "plyerPCbox6"
        Me.plyerPCbox6.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox6.TabIndex = 1225
        Me.plyerPCbox6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox6, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox6
        '
        Me.InfoBox6.BackColor = System.Drawing.Color.FromArgb(128, MOUSEEVENTF_MIDDLEUP, MOUSEEVENTF_MIDDLEUP)
        Me.InfoBox6.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox6.ForeColor = System.Drawing.Color.White
        Me.InfoBox6.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox6.Name = "InfoBox6"
        Me.InfoBox6.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox6.TabIndex = 1595
        Me.InfoBox6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox6, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox6.UseVisualStyleBackColor = False
        '
        'TCount6
        '
        Me.TCount6.AutoEllipsis = True
        Me.TCount6.AutoSize = True
        Me.TCount6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount6.ForeColor = System.Drawing.Color.White
        Me.TCount6.Location = New System.Drawing.Point(186, 175)
        Me.TCount6.Name = "TCount6"
        Me.TCount6.Size = New System.Drawing.Size(2, 13)
        Me.TCount6.TabIndex = 1241
        Me.TCount6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount6, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt6
        '
        Me.fintimetxt6.AutoEllipsis = True
        Me.fintimetxt6.AutoSize = True
        Me.fintimetxt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt6.ForeColor = System.Drawing.Color.White
        Me.fintimetxt6.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt6.Name = "fintimetxt6"
        Me.fintimetxt6.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt6.TabIndex = 1245
        Me.fintimetxt6.Text = "S"
        Me.fintimetxt6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt6, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Pro" & _
                "gramado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'PlayStime6
        '
        Me.PlayStime6.AutoEllipsis = True
        Me.PlayStime6.AutoSize = True
        Me.PlayStime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime6.ForeColor = System.Drawing.Color.White
        Me.PlayStime6.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime6.Name = "PlayStime6"
        Me.PlayStime6.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime6.TabIndex = 1239
        Me.PlayStime6.Text = "S"
        Me.PlayStime6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime6, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en seg" & _
                "undos.")
        '
        'GroupUp6
        '
        Me.GroupUp6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp6.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp6.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp6.Name = "GroupUp6"
        Me.GroupUp6.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp6.TabIndex = 1241
        Me.GroupUp6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp6, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft6
        '
        Me.songMinleft6.AutoEllipsis = True
        Me.songMinleft6.AutoSize = True
        Me.songMinleft6.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft6.ForeColor = System.Drawing.Color.White
        Me.songMinleft6.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft6.Name = "songMinleft6"
        Me.songMinleft6.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft6.TabIndex = 1604
        Me.songMinleft6.Text = "M.SS"
        Me.songMinleft6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft6, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selección.")
        '
        'songinMin6
        '
        Me.songinMin6.AutoEllipsis = True
        Me.songinMin6.AutoSize = True
        Me.songinMin6.BackColor = System.Drawing.Color.Transparent
        Me.songinMin6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin6.ForeColor = System.Drawing.Color.White
        Me.songinMin6.Location = New System.Drawing.Point(36, 175)
        Me.songinMin6.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin6.Name = "songinMin6"
        Me.songinMin6.Size = New System.Drawing.Size(25, 13)
        Me.songinMin6.TabIndex = 1603
        Me.songinMin6.Text = "M.SS"
        Me.songinMin6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin6, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicQuick6
        '
        Me.PicQuick6.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick6.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick6.Name = "PicQuick6"
        Me.PicQuick6.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick6.TabIndex = 1602
        Me.PicQuick6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick6, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia p" & _
                "ara seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerGroup7
        '
        Me.PlayerGroup7.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup7.Controls.Add(Me.mfLabel7)
        Me.PlayerGroup7.Controls.Add(Me.faLabel7)
        Me.PlayerGroup7.Controls.Add(Me.playergrpcontrls7)
        Me.PlayerGroup7.Controls.Add(Me.volumeminzer7raiser)
        Me.PlayerGroup7.Controls.Add(Me.volumeminzer7)
        Me.PlayerGroup7.Controls.Add(Me.GotoWebPage7)
        Me.PlayerGroup7.Controls.Add(Me.HideWebPgBrw7)
        Me.PlayerGroup7.Controls.Add(Me.playerView7)
        Me.PlayerGroup7.Controls.Add(Me.ViewWebBrw7)
        Me.PlayerGroup7.Controls.Add(Me.playerhide7)
        Me.PlayerGroup7.Controls.Add(Me.SearchFiles7)
        Me.PlayerGroup7.Controls.Add(Me.SearchPicfiles7)
        Me.PlayerGroup7.Controls.Add(Me.TrackBar7)
        Me.PlayerGroup7.Controls.Add(Me.webpage7zoom7)
        Me.PlayerGroup7.Controls.Add(Me.ProgressBar7)
        Me.PlayerGroup7.Controls.Add(Me.Groupdown7)
        Me.PlayerGroup7.Controls.Add(Me.songsearch7)
        Me.PlayerGroup7.Controls.Add(Me.plyerPCbox7)
        Me.PlayerGroup7.Controls.Add(Me.InfoBox7)
        Me.PlayerGroup7.Controls.Add(Me.TCount7)
        Me.PlayerGroup7.Controls.Add(Me.fintimetxt7)
        Me.PlayerGroup7.Controls.Add(Me.PlayStime7)
        Me.PlayerGroup7.Controls.Add(Me.GroupUp7)
        Me.PlayerGroup7.Controls.Add(Me.PicQuick7)
        Me.PlayerGroup7.Controls.Add(Me.songinMin7)
        Me.PlayerGroup7.Controls.Add(Me.songMinleft7)
        Me.PlayerGroup7.Location = New System.Drawing.Point(434, 329)
        Me.PlayerGroup7.Name = "PlayerGroup7"
        Me.PlayerGroup7.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup7.TabIndex = 1037
        Me.PlayerGroup7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup7, "Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel7
        '
        Me.mfLabel7.AutoEllipsis = True
        Me.mfLabel7.AutoSize = True
        Me.mfLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel7.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel7.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel7.Name = "mfLabel7"
        Me.mfLabel7.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel7.TabIndex = 1597
        Me.mfLabel7.Text = "MF"
        Me.mfLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel7, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel7.Visible = False
        '
        'faLabel7
        '
        Me.faLabel7.AutoEllipsis = True
        Me.faLabel7.AutoSize = True
        Me.faLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel7.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel7.Location = New System.Drawing.Point(45, 105)
        Me.faLabel7.Name = "faLabel7"
        Me.faLabel7.Size = New System.Drawing.Size(15, 13)
        Me.faLabel7.TabIndex = 1596
        Me.faLabel7.Text = "FA"
        Me.faLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel7, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel7.Visible = False
        '
        'playergrpcontrls7
        '
        Me.playergrpcontrls7.Controls.Add(Me.ElimNateAllSelec7)
        Me.playergrpcontrls7.Controls.Add(Me.srchnum7)
        Me.playergrpcontrls7.Controls.Add(Me.search7)
        Me.playergrpcontrls7.Controls.Add(Me.Go7)
        Me.playergrpcontrls7.Controls.Add(Me.RepeatCB7)
        Me.playergrpcontrls7.Controls.Add(Me.MuteCB7)
        Me.playergrpcontrls7.Controls.Add(Me.songsearcherup7)
        Me.playergrpcontrls7.Controls.Add(Me.CheckBoxPly7AutVol)
        Me.playergrpcontrls7.Controls.Add(Me.RemoveAllSelec7)
        Me.playergrpcontrls7.Controls.Add(Me.saveplaylist7)
        Me.playergrpcontrls7.Controls.Add(Me.openplaylist7)
        Me.playergrpcontrls7.Controls.Add(Me.backselec7)
        Me.playergrpcontrls7.Controls.Add(Me.fowardselec7)
        Me.playergrpcontrls7.Controls.Add(Me.Selectlist7)
        Me.playergrpcontrls7.Controls.Add(Me.removeselec7)
        Me.playergrpcontrls7.Controls.Add(Me.playselec7)
        Me.playergrpcontrls7.Controls.Add(Me.stopselec7)
        Me.playergrpcontrls7.Controls.Add(Me.Unpause7)
        Me.playergrpcontrls7.Controls.Add(Me.Pause7)
        Me.playergrpcontrls7.Controls.Add(Me.srchautoplay7)
        Me.playergrpcontrls7.Controls.Add(Me.TranspGLbOff7)
        Me.playergrpcontrls7.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls7.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls7.Name = "playergrpcontrls7"
        Me.playergrpcontrls7.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls7.TabIndex = 1216
        Me.playergrpcontrls7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls7, "Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec7
        '
        Me.ElimNateAllSelec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec7.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec7.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec7.Name = "ElimNateAllSelec7"
        Me.ElimNateAllSelec7.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec7.TabIndex = 1252
        Me.ElimNateAllSelec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec7, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum7
        '
        Me.srchnum7.BackColor = System.Drawing.Color.Khaki
        Me.srchnum7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum7.Location = New System.Drawing.Point(124, 44)
        Me.srchnum7.Name = "srchnum7"
        Me.srchnum7.Size = New System.Drawing.Size(36, 20)
        Me.srchnum7.TabIndex = 1251
        '
        'search7
        '
        Me.search7.BackColor = System.Drawing.Color.Peru
        Me.search7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search7.Location = New System.Drawing.Point(17, 44)
        Me.search7.Name = "search7"
        Me.search7.Size = New System.Drawing.Size(100, 20)
        Me.search7.TabIndex = 1250
        '
        'Go7
        '
        Me.Go7.BackColor = System.Drawing.Color.Transparent
        Me.Go7.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go7.FlatAppearance.BorderSize = 0
        Me.Go7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go7.Location = New System.Drawing.Point(5, 49)
        Me.Go7.Name = "Go7"
        Me.Go7.Size = New System.Drawing.Size(10, 11)
        Me.Go7.TabIndex = 1247
        Me.Go7.UseVisualStyleBackColor = False
    End Sub

End Class
