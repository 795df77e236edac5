Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart66()
        Me.playergrpcontrls2.Controls.Add(Me.songsearcherup2)
        Me.playergrpcontrls2.Controls.Add(Me.backselec2)
        Me.playergrpcontrls2.Controls.Add(Me.fowardselec2)
        Me.playergrpcontrls2.Controls.Add(Me.removeselec2)
        Me.playergrpcontrls2.Controls.Add(Me.playselec2)
        Me.playergrpcontrls2.Controls.Add(Me.stopselec2)
        Me.playergrpcontrls2.Controls.Add(Me.Unpause2)
        Me.playergrpcontrls2.Controls.Add(Me.Pause2)
        Me.playergrpcontrls2.Controls.Add(Me.srchautoplay2)
        Me.playergrpcontrls2.Controls.Add(Me.TranspGLbOff2)
        Me.playergrpcontrls2.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls2.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls2.Name = "playergrpcontrls2"
        Me.playergrpcontrls2.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls2.TabIndex = 1215
        Me.playergrpcontrls2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls2, "Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec2
        '
        Me.ElimNateAllSelec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec2.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec2.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec2.Name = "ElimNateAllSelec2"
        Me.ElimNateAllSelec2.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec2.TabIndex = 1252
        Me.ElimNateAllSelec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec2, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum2
        '
        Me.srchnum2.BackColor = System.Drawing.Color.Khaki
        Me.srchnum2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum2.Location = New System.Drawing.Point(124, 44)
        Me.srchnum2.Name = "srchnum2"
        Me.srchnum2.Size = New System.Drawing.Size(36, 20)
        Me.srchnum2.TabIndex = 1251
        '
        'search2
        '
        Me.search2.BackColor = System.Drawing.Color.Peru
        Me.search2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search2.Location = New System.Drawing.Point(17, 44)
        Me.search2.Name = "search2"
        Me.search2.Size = New System.Drawing.Size(100, 20)
        Me.search2.TabIndex = 1250
        '
        'Go2
        '
        Me.Go2.BackColor = System.Drawing.Color.Transparent
        Me.Go2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go2.FlatAppearance.BorderSize = 0
        Me.Go2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go2.Location = New System.Drawing.Point(4, 49)
        Me.Go2.Name = "Go2"
        Me.Go2.Size = New System.Drawing.Size(10, 11)
        Me.Go2.TabIndex = 1247
        Me.Go2.UseVisualStyleBackColor = False
        '
        'RepeatCB2
        '
        Me.RepeatCB2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB2.AutoSize = True
        Me.RepeatCB2.BackColor = System.Drawing.Color.Black
        Me.RepeatCB2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB2.ForeColor = System.Drawing.Color.White
        Me.RepeatCB2.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB2.Name = "RepeatCB2"
        Me.RepeatCB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB2.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB2.TabIndex = 896
        Me.RepeatCB2.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB2, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB2.UseVisualStyleBackColor = False
        '
        'MuteCB2
        '
        Me.MuteCB2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB2.AutoSize = True
        Me.MuteCB2.BackColor = System.Drawing.Color.Black
        Me.MuteCB2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB2.ForeColor = System.Drawing.Color.White
        Me.MuteCB2.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB2.Name = "MuteCB2"
        Me.MuteCB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB2.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB2.TabIndex = 1027
        Me.MuteCB2.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB2, "Silenciar Selección.")
        Me.MuteCB2.UseVisualStyleBackColor = False
        '
        'songsearcherup2
        '
        Me.songsearcherup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup2.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup2.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup2.Name = "songsearcherup2"
        Me.songsearcherup2.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup2.TabIndex = 1248
        Me.songsearcherup2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup2, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly2AutVol
        '
        Me.CheckBoxPly2AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly2AutVol.AutoSize = True
        Me.CheckBoxPly2AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly2AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly2AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly2AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly2AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly2AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly2AutVol.Name = "CheckBoxPly2AutVol"
        Me.CheckBoxPly2AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly2AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly2AutVol.TabIndex = 1184
        Me.CheckBoxPly2AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly2AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly2AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec2
        '
        Me.RemoveAllSelec2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec2.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec2.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec2.Name = "RemoveAllSelec2"
        Me.RemoveAllSelec2.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec2.TabIndex = 1216
        Me.RemoveAllSelec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec2, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist2
        '
        Me.saveplaylist2.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist2.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist2.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist2.Name = "saveplaylist2"
        Me.saveplaylist2.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist2.TabIndex = 1214
        Me.saveplaylist2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist2, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'openplaylist2
        '
        Me.openplaylist2.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist2.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist2.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist2.Name = "openplaylist2"
        Me.openplaylist2.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist2.TabIndex = 1213
        Me.openplaylist2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist2, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'backselec2
        '
        Me.backselec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec2.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec2.Location = New System.Drawing.Point(76, 15)
        Me.backselec2.Name = "backselec2"
        Me.backselec2.Size = New System.Drawing.Size(16, 16)
        Me.backselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec2.TabIndex = 1199
        Me.backselec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec2, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec2
        '
        Me.fowardselec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec2.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec2.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec2.Name = "fowardselec2"
        Me.fowardselec2.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec2.TabIndex = 1198
        Me.fowardselec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec2, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'Seleclist2
        '
        Me.Seleclist2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Seleclist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Seleclist2.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Seleclist2.Location = New System.Drawing.Point(9, 15)
        Me.Seleclist2.Name = "Seleclist2"
        Me.Seleclist2.Size = New System.Drawing.Size(16, 16)
        Me.Seleclist2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Seleclist2.TabIndex = 891
        Me.Seleclist2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Seleclist2, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'removeselec2
        '
        Me.removeselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec2.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec2.Location = New System.Drawing.Point(168, 15)
        Me.removeselec2.Name = "removeselec2"
        Me.removeselec2.Size = New System.Drawing.Size(16, 16)
        Me.removeselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec2.TabIndex = 893
        Me.removeselec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec2, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'playselec2
        '
        Me.playselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec2.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec2.Location = New System.Drawing.Point(99, 15)
        Me.playselec2.Name = "playselec2"
        Me.playselec2.Size = New System.Drawing.Size(16, 16)
        Me.playselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec2.TabIndex = 892
        Me.playselec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec2, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        '
        'stopselec2
        '
        Me.stopselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec2.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec2.Location = New System.Drawing.Point(53, 15)
        Me.stopselec2.Name = "stopselec2"
        Me.stopselec2.Size = New System.Drawing.Size(16, 16)
        Me.stopselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec2.TabIndex = 894
        Me.stopselec2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec2, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'Unpause2
        '
        Me.Unpause2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause2.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause2.Location = New System.Drawing.Point(100, 15)
        Me.Unpause2.Name = "Unpause2"
        Me.Unpause2.Size = New System.Drawing.Size(16, 16)
        Me.Unpause2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause2.TabIndex = 1216
        Me.Unpause2.TabStop = False
        Me.Unpause2.Visible = False
        '
        'Pause2
        '
        Me.Pause2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause2.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause2.Location = New System.Drawing.Point(100, 15)
        Me.Pause2.Name = "Pause2"
        Me.Pause2.Size = New System.Drawing.Size(16, 16)
        Me.Pause2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause2.TabIndex = 1216
        Me.Pause2.TabStop = False
        Me.Pause2.Visible = False
        '
        'srchautoplay2
        '
        Me.srchautoplay2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay2.AutoSize = True
        Me.srchautoplay2.BackColor = System.Drawing.Color.Black
        Me.srchautoplay2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay2.ForeColor = System.Drawing.Color.White
        Me.srchautoplay2.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay2.Name = "srchautoplay2"
        Me.srchautoplay2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay2.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay2.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay2, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay2.UseVisualStyleBackColor = False
        '
        'TranspGLbOff2
        '
        Me.TranspGLbOff2.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.TranspGLbOff2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff2.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff2.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff2.Name = "TranspGLbOff2"
        Me.TranspGLbOff2.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff2.TabIndex = 1597
        Me.TranspGLbOff2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.TranspGLbOff2.UseVisualStyleBackColor = False
        '
        'volumeminzer2raiser
        '
        Me.volumeminzer2raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer2raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer2raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer2raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer2raiser.Name = "volumeminzer2raiser"
        Me.volumeminzer2raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer2raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer2raiser.TabIndex = 1207
        Me.volumeminzer2raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer2raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'volumeminzer2
        '
        Me.volumeminzer2.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer2.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer2.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer2.Name = "volumeminzer2"
        Me.volumeminzer2.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer2.TabIndex = 1197
        Me.volumeminzer2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer2, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SearchPicfiles2
        '
        Me.SearchPicfiles2.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles2.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles2.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles2.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles2.Name = "SearchPicfiles2"
        Me.SearchPicfiles2.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles2.TabIndex = 1136
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles2, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles2.UseVisualStyleBackColor = False
        '
        'SearchFiles2
        '
        Me.SearchFiles2.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles2.FlatAppearance.BorderSize = 0
        Me.SearchFiles2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles2.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles2.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles2.Name = "SearchFiles2"
        Me.SearchFiles2.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles2.TabIndex = 1135
        Me.ToolTip2.SetToolTip(Me.SearchFiles2, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles2.UseVisualStyleBackColor = False
        '
        'GotoWebPage2
        '
        Me.GotoWebPage2.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage2.FlatAppearance.BorderSize = 0
        Me.GotoWebPage2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage2.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage2.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage2.Name = "GotoWebPage2"
        Me.GotoWebPage2.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage2.TabIndex = 1134
        Me.ToolTip2.SetToolTip(Me.GotoWebPage2, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage2.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw2
        '
        Me.HideWebPgBrw2.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw2.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw2.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw2.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw2.Name = "HideWebPgBrw2"
        Me.HideWebPgBrw2.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw2.TabIndex = 1133
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw2, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw2.UseVisualStyleBackColor = False
        '
        'playerView2
        '
        Me.playerView2.BackColor = System.Drawing.Color.Transparent
        Me.playerView2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView2.FlatAppearance.BorderSize = 0
        Me.playerView2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView2.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView2.Location = New System.Drawing.Point(79, 48)
        Me.playerView2.Name = "playerView2"
        Me.playerView2.Size = New System.Drawing.Size(15, 15)
        Me.playerView2.TabIndex = 1132
        Me.ToolTip2.SetToolTip(Me.playerView2, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView2.UseVisualStyleBackColor = False
        '
        'ViewWebBrw2
        '
        Me.ViewWebBrw2.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw2.Enabled = False
        Me.ViewWebBrw2.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw2.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw2.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw2.Name = "ViewWebBrw2"
        Me.ViewWebBrw2.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw2.TabIndex = 1131
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw2, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw2.UseVisualStyleBackColor = False
        '
        'playerhide2
        '
        Me.playerhide2.BackColor = System.Drawing.Color.Transparent
        Me.playerhide2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide2.FlatAppearance.BorderSize = 0
        Me.playerhide2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide2.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide2.Location = New System.Drawing.Point(64, 48)
        Me.playerhide2.Name = "playerhide2"
        Me.playerhide2.Size = New System.Drawing.Size(15, 15)
        Me.playerhide2.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.playerhide2, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide2.UseVisualStyleBackColor = False
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.Black
        Me.TrackBar2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar2.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar2.TabIndex = 1026
        Me.TrackBar2.Tag = ""
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'webpage2zoom2
        '
        Me.webpage2zoom2.BackColor = System.Drawing.Color.Transparent
        Me.webpage2zoom2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage2zoom2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage2zoom2.FlatAppearance.BorderSize = 0
        Me.webpage2zoom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage2zoom2.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage2zoom2.Location = New System.Drawing.Point(195, 49)
        Me.webpage2zoom2.Name = "webpage2zoom2"
        Me.webpage2zoom2.Size = New System.Drawing.Size(15, 15)
        Me.webpage2zoom2.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.webpage2zoom2, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage2zoom2.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar2.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar2.MarqueeAnimationSpeed = 1000
        Me.ProgressBar2.Maximum = 1000000
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 1023
        Me.ToolTip2.SetToolTip(Me.ProgressBar2, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Groupdown2
        '
        Me.Groupdown2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown2.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown2.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown2.Name = "Groupdown2"
        Me.Groupdown2.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown2.TabIndex = 1241
        Me.Groupdown2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown2, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch2
        '
        Me.songsearch2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch2.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch2.Location = New System.Drawing.Point(45, 48)
        Me.songsearch2.Name = "songsearch2"
        Me.songsearch2.Size = New System.Drawing.Size(16, 16)
        Me.songsearch2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch2.TabIndex = 1239
        Me.songsearch2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch2, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox2
        '
        Me.plyerPCbox2.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox2.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.plyerPCbox2.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox2.Name = "plyerPCbox2"
        Me.plyerPCbox2.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox2.TabIndex = 1225
        Me.plyerPCbox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox2, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox2
        '
        Me.InfoBox2.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.InfoBox2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox2.ForeColor = System.Drawing.Color.White
        Me.InfoBox2.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox2.Name = "InfoBox2"
        Me.InfoBox2.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox2.TabIndex = 1595
        Me.InfoBox2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox2, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox2.UseVisualStyleBackColor = False
        '
        'TCount2
        '
        Me.TCount2.AutoEllipsis = True
        Me.TCount2.AutoSize = True
        Me.TCount2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount2.ForeColor = System.Drawing.Color.White
        Me.TCount2.Location = New System.Drawing.Point(186, 175)
        Me.TCount2.Name = "TCount2"
        Me.TCount2.Size = New System.Drawing.Size(2, 13)
        Me.TCount2.TabIndex = 1241
        Me.TCount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount2, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt2
        '
        Me.fintimetxt2.AutoEllipsis = True
        Me.fintimetxt2.AutoSize = True
        Me.fintimetxt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt2.ForeColor = System.Drawing.Color.White
        Me.fintimetxt2.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt2.Name = "fintimetxt2"
        Me.fintimetxt2.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt2.TabIndex = 1245
        Me.fintimetxt2.Text = "S"
        Me.fintimetxt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt2, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Pro" & _
                "gramado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'PlayStime2
        '
        Me.PlayStime2.AutoEllipsis = True
        Me.PlayStime2.AutoSize = True
        Me.PlayStime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime2.ForeColor = System.Drawing.Color.White
        Me.PlayStime2.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime2.Name = "PlayStime2"
        Me.PlayStime2.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime2.TabIndex = 1239
        Me.PlayStime2.Text = "S"
        Me.PlayStime2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime2, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en seg" & _
                "undos.")
        '
        'GroupUp2
        '
        Me.GroupUp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp2.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp2.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp2.Name = "GroupUp2"
        Me.GroupUp2.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp2.TabIndex = 1241
        Me.GroupUp2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp2, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft2
        '
        Me.songMinleft2.AutoEllipsis = True
        Me.songMinleft2.AutoSize = True
        Me.songMinleft2.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft2.ForeColor = System.Drawing.Color.White
        Me.songMinleft2.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft2.Name = "songMinleft2"
        Me.songMinleft2.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft2.TabIndex = 1604
        Me.songMinleft2.Text = "M.SS"
        Me.songMinleft2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft2, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selección.")
        '
        'songinMin2
        '
        Me.songinMin2.AutoEllipsis = True
        Me.songinMin2.AutoSize = True
        Me.songinMin2.BackColor = System.Drawing.Color.Transparent
        Me.songinMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin2.ForeColor = System.Drawing.Color.White
        Me.songinMin2.Location = New System.Drawing.Point(36, 175)
        Me.songinMin2.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin2.Name = "songinMin2"
        Me.songinMin2.Size = New System.Drawing.Size(25, 13)
        Me.songinMin2.TabIndex = 1603
        Me.songinMin2.Text = "M.SS"
        Me.songinMin2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin2, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicQuick2
        '
        Me.PicQuick2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick2.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick2.Name = "PicQuick2"
        Me.PicQuick2.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick2.TabIndex = 1602
        Me.PicQuick2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick2, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia p" & _
                "ara seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerGroup3
        '
        Me.PlayerGroup3.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup3.Controls.Add(Me.mfLabel3)
        Me.PlayerGroup3.Controls.Add(Me.faLabel3)
        Me.PlayerGroup3.Controls.Add(Me.playergrpcontrls3)
        Me.PlayerGroup3.Controls.Add(Me.volumeminzer3raiser)
        Me.PlayerGroup3.Controls.Add(Me.volumeminzer3)
        Me.PlayerGroup3.Controls.Add(Me.SearchPicfiles3)
        Me.PlayerGroup3.Controls.Add(Me.SearchFiles3)
        Me.PlayerGroup3.Controls.Add(Me.GotoWebPage3)
        Me.PlayerGroup3.Controls.Add(Me.HideWebPgBrw3)
        Me.PlayerGroup3.Controls.Add(Me.playerView3)
        Me.PlayerGroup3.Controls.Add(Me.ViewWebBrw3)
        Me.PlayerGroup3.Controls.Add(Me.playerhide3)
        Me.PlayerGroup3.Controls.Add(Me.TrackBar3)
        Me.PlayerGroup3.Controls.Add(Me.webpage3zoom3)
        Me.PlayerGroup3.Controls.Add(Me.ProgressBar3)
        Me.PlayerGroup3.Controls.Add(Me.Groupdown3)
        Me.PlayerGroup3.Controls.Add(Me.songsearch3)
        Me.PlayerGroup3.Controls.Add(Me.plyerPcbox3)
        Me.PlayerGroup3.Controls.Add(Me.InfoBox3)
        Me.PlayerGroup3.Controls.Add(Me.TCount3)
        Me.PlayerGroup3.Controls.Add(Me.fintimetxt3)
        Me.PlayerGroup3.Controls.Add(Me.PlayStime3)
        Me.PlayerGroup3.Controls.Add(Me.GroupUp3)
        Me.PlayerGroup3.Controls.Add(Me.songMinleft3)
        Me.PlayerGroup3.Controls.Add(Me.songinMin3)
        Me.PlayerGroup3.Controls.Add(Me.PicQuick3)
        Me.PlayerGroup3.Location = New System.Drawing.Point(434, 25)
        Me.PlayerGroup3.Name = "PlayerGroup3"
        Me.PlayerGroup3.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup3.TabIndex = 1036
        Me.PlayerGroup3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup3, "Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel3
        '
        Me.mfLabel3.AutoEllipsis = True
        Me.mfLabel3.AutoSize = True
        Me.mfLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel3.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel3.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel3.Name = "mfLabel3"
        Me.mfLabel3.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel3.TabIndex = 1597
        Me.mfLabel3.Text = "MF"
        Me.mfLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel3, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel3.Visible = False
        '
        'faLabel3
        '
        Me.faLabel3.AutoEllipsis = True
        Me.faLabel3.AutoSize = True
        Me.faLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel3.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel3.Location = New System.Drawing.Point(45, 105)
        Me.faLabel3.Name = "faLabel3"
        Me.faLabel3.Size = New System.Drawing.Size(15, 13)
        Me.faLabel3.TabIndex = 1596
        Me.faLabel3.Text = "FA"
        Me.faLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel3, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel3.Visible = False
        '
        'playergrpcontrls3
        '
        Me.playergrpcontrls3.Controls.Add(Me.ElimNateAllSelec3)
        Me.playergrpcontrls3.Controls.Add(Me.srchnum3)
        Me.playergrpcontrls3.Controls.Add(Me.search3)
        Me.playergrpcontrls3.Controls.Add(Me.Go3)
        Me.playergrpcontrls3.Controls.Add(Me.RepeatCB3)
        Me.playergrpcontrls3.Controls.Add(Me.MuteCB3)
        Me.playergrpcontrls3.Controls.Add(Me.songsearcherup3)
        Me.playergrpcontrls3.Controls.Add(Me.CheckBoxPly3AutVol)
        Me.playergrpcontrls3.Controls.Add(Me.RemoveAllSelec3)
        Me.playergrpcontrls3.Controls.Add(Me.saveplaylist3)
        Me.playergrpcontrls3.Controls.Add(Me.openplaylist3)
        Me.playergrpcontrls3.Controls.Add(Me.backselec3)
        Me.playergrpcontrls3.Controls.Add(Me.fowardselec3)
        Me.playergrpcontrls3.Controls.Add(Me.Selectlist3)
        Me.playergrpcontrls3.Controls.Add(Me.removeselec3)
        Me.playergrpcontrls3.Controls.Add(Me.playselec3)
        Me.playergrpcontrls3.Controls.Add(Me.stopselec3)
        Me.playergrpcontrls3.Controls.Add(Me.Unpause3)
        Me.playergrpcontrls3.Controls.Add(Me.Pause3)
        Me.playergrpcontrls3.Controls.Add(Me.SrchAutoPlay3)
        Me.playergrpcontrls3.Controls.Add(Me.TranspGLbOff3)
        Me.playergrpcontrls3.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls3.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls3.Name = "playergrpcontrls3"
        Me.playergrpcontrls3.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls3.TabIndex = 1215
        Me.playergrpcontrls3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls3, "Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec3
        '
        Me.ElimNateAllSelec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec3.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec3.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec3.Name = "ElimNateAllSelec3"
        Me.ElimNateAllSelec3.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec3.TabIndex = 1252
        Me.ElimNateAllSelec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec3, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum3
        '
        Me.srchnum3.BackColor = System.Drawing.Color.Khaki
        Me.srchnum3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum3.Location = New System.Drawing.Point(124, 44)
        Me.srchnum3.Name = "srchnum3"
        Me.srchnum3.Size = New System.Drawing.Size(36, 20)
        Me.srchnum3.TabIndex = 1251
        '
        'search3
        '
        Me.search3.BackColor = System.Drawing.Color.Peru
        Me.search3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search3.Location = New System.Drawing.Point(17, 44)
        Me.search3.Name = "search3"
        Me.search3.Size = New System.Drawing.Size(100, 20)
        Me.search3.TabIndex = 1250
        '
        'Go3
        '
        Me.Go3.BackColor = System.Drawing.Color.Transparent
        Me.Go3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go3.FlatAppearance.BorderSize = 0
        Me.Go3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go3.Location = New System.Drawing.Point(4, 49)
        Me.Go3.Name = "Go3"
        Me.Go3.Size = New System.Drawing.Size(10, 11)
        Me.Go3.TabIndex = 1247
        Me.Go3.UseVisualStyleBackColor = False
        '
        'RepeatCB3
        '
        Me.RepeatCB3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB3.AutoSize = True
        Me.RepeatCB3.BackColor = System.Drawing.Color.Black
        Me.RepeatCB3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB3.ForeColor = System.Drawing.Color.White
        Me.RepeatCB3.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB3.Name = "RepeatCB3"
        Me.RepeatCB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB3.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB3.TabIndex = 896
        Me.RepeatCB3.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB3, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB3.UseVisualStyleBackColor = False
        '
        'MuteCB3
        '
        Me.MuteCB3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB3.AutoSize = True
        Me.MuteCB3.BackColor = System.Drawing.Color.Black
        Me.MuteCB3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB3.ForeColor = System.Drawing.Color.White
        Me.MuteCB3.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB3.Name = "MuteCB3"
        Me.MuteCB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB3.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB3.TabIndex = 1027
        Me.MuteCB3.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB3, "Silenciar Selección.")
        Me.MuteCB3.UseVisualStyleBackColor = False
        '
        'songsearcherup3
        '
        Me.songsearcherup3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup3.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup3.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup3.Name = "songsearcherup3"
        Me.songsearcherup3.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup3.TabIndex = 1248
        Me.songsearcherup3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup3, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly3AutVol
        '
        Me.CheckBoxPly3AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly3AutVol.AutoSize = True
        Me.CheckBoxPly3AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly3AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly3AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly3AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly3AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly3AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly3AutVol.Name = "CheckBoxPly3AutVol"
        Me.CheckBoxPly3AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly3AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly3AutVol.TabIndex = 1184
        Me.CheckBoxPly3AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly3AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly3AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec3
        '
        Me.RemoveAllSelec3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec3.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec3.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec3.Name = "RemoveAllSelec3"
        Me.RemoveAllSelec3.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec3.TabIndex = 1216
        Me.RemoveAllSelec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec3, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist3
        '
        Me.saveplaylist3.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist3.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist3.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist3.Name = "saveplaylist3"
        Me.saveplaylist3.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist3.TabIndex = 1214
        Me.saveplaylist3.TabStop = False
        '
        'backselec3
        '
        Me.backselec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec3.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec3.Location = New System.Drawing.Point(76, 15)
        Me.backselec3.Name = "backselec3"
        Me.backselec3.Size = New System.Drawing.Size(16, 16)
        Me.backselec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec3.TabIndex = 1199
        Me.backselec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec3, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec3
        '
        Me.fowardselec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec3.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec3.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec3.Name = "fowardselec3"
        Me.fowardselec3.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec3.TabIndex = 1198
        Me.fowardselec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec3, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'stopselec3
        '
        Me.stopselec3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec3.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec3.Location = New System.Drawing.Point(53, 15)
        Me.stopselec3.Name = "stopselec3"
        Me.stopselec3.Size = New System.Drawing.Size(16, 16)
        Me.stopselec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec3.TabIndex = 894
        Me.stopselec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec3, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'songMinleft3
        '
        Me.songMinleft3.BackColor = System.Drawing.Color.Transparent
        '
        'songinMin3
        '
        Me.songinMin3.BackColor = System.Drawing.Color.Transparent
        Me.songinMin3.MaximumSize = New System.Drawing.Size(25, 13)
    End Sub

End Class
