Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart70()
        '
        'RepeatCB7
        '
        Me.RepeatCB7.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB7.AutoSize = True
        Me.RepeatCB7.BackColor = System.Drawing.Color.Black
        Me.RepeatCB7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB7.ForeColor = System.Drawing.Color.White
        Me.RepeatCB7.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB7.Name = "RepeatCB7"
        Me.RepeatCB7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB7.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB7.TabIndex = 896
        Me.RepeatCB7.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB7, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB7.UseVisualStyleBackColor = False
        '
        'MuteCB7
        '
        Me.MuteCB7.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB7.AutoSize = True
        Me.MuteCB7.BackColor = System.Drawing.Color.Black
        Me.MuteCB7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB7.ForeColor = System.Drawing.Color.White
        Me.MuteCB7.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB7.Name = "MuteCB7"
        Me.MuteCB7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB7.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB7.TabIndex = 1027
        Me.MuteCB7.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB7, "Silenciar Selección.")
        Me.MuteCB7.UseVisualStyleBackColor = False
        '
        'songsearcherup7
        '
        Me.songsearcherup7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup7.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup7.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup7.Name = "songsearcherup7"
        Me.songsearcherup7.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup7.TabIndex = 1248
        Me.songsearcherup7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup7, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly7AutVol
        '
        Me.CheckBoxPly7AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly7AutVol.AutoSize = True
        Me.CheckBoxPly7AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly7AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly7AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly7AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly7AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly7AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly7AutVol.Name = "CheckBoxPly7AutVol"
        Me.CheckBoxPly7AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly7AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly7AutVol.TabIndex = 1184
        Me.CheckBoxPly7AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly7AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly7AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec7
        '
        Me.RemoveAllSelec7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec7.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec7.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec7.Name = "RemoveAllSelec7"
        Me.RemoveAllSelec7.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec7.TabIndex = 1216
        Me.RemoveAllSelec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec7, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist7
        '
        Me.saveplaylist7.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist7.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist7.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist7.Name = "saveplaylist7"
        Me.saveplaylist7.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist7.TabIndex = 1214
        Me.saveplaylist7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist7, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'openplaylist7
        '
        Me.openplaylist7.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist7.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist7.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist7.Name = "openplaylist7"
        Me.openplaylist7.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist7.TabIndex = 1213
        Me.openplaylist7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist7, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'backselec7
        '
        Me.backselec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec7.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec7.Location = New System.Drawing.Point(76, 15)
        Me.backselec7.Name = "backselec7"
        Me.backselec7.Size = New System.Drawing.Size(16, 16)
        Me.backselec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec7.TabIndex = 1199
        Me.backselec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec7, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec7
        '
        Me.fowardselec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec7.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec7.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec7.Name = "fowardselec7"
        Me.fowardselec7.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec7.TabIndex = 1198
        Me.fowardselec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec7, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'Selectlist7
        '
        Me.Selectlist7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Selectlist7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selectlist7.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Selectlist7.Location = New System.Drawing.Point(9, 15)
        Me.Selectlist7.Name = "Selectlist7"
        Me.Selectlist7.Size = New System.Drawing.Size(16, 16)
        Me.Selectlist7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Selectlist7.TabIndex = 891
        Me.Selectlist7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Selectlist7, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'removeselec7
        '
        Me.removeselec7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec7.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec7.Location = New System.Drawing.Point(168, 15)
        Me.removeselec7.Name = "removeselec7"
        Me.removeselec7.Size = New System.Drawing.Size(16, 16)
        Me.removeselec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec7.TabIndex = 893
        Me.removeselec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec7, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'playselec7
        '
        Me.playselec7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec7.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec7.Location = New System.Drawing.Point(99, 15)
        Me.playselec7.Name = "playselec7"
        Me.playselec7.Size = New System.Drawing.Size(16, 16)
        Me.playselec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec7.TabIndex = 892
        Me.playselec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec7, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        '
        'stopselec7
        '
        Me.stopselec7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec7.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec7.Location = New System.Drawing.Point(53, 15)
        Me.stopselec7.Name = "stopselec7"
        Me.stopselec7.Size = New System.Drawing.Size(16, 16)
        Me.stopselec7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec7.TabIndex = 894
        Me.stopselec7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec7, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'Unpause7
        '
        Me.Unpause7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause7.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause7.Location = New System.Drawing.Point(100, 15)
        Me.Unpause7.Name = "Unpause7"
        Me.Unpause7.Size = New System.Drawing.Size(16, 16)
        Me.Unpause7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause7.TabIndex = 1216
        Me.Unpause7.TabStop = False
        Me.Unpause7.Visible = False
        '
        'Pause7
        '
        Me.Pause7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause7.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause7.Location = New System.Drawing.Point(100, 15)
        Me.Pause7.Name = "Pause7"
        Me.Pause7.Size = New System.Drawing.Size(16, 16)
        Me.Pause7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause7.TabIndex = 1216
        Me.Pause7.TabStop = False
        Me.Pause7.Visible = False
        '
        'srchautoplay7
        '
        Me.srchautoplay7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay7.AutoSize = True
        Me.srchautoplay7.BackColor = System.Drawing.Color.Black
        Me.srchautoplay7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay7.ForeColor = System.Drawing.Color.White
        Me.srchautoplay7.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay7.Name = "srchautoplay7"
        Me.srchautoplay7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay7.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay7.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay7, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay7.UseVisualStyleBackColor = False
        '
        'TranspGLbOff7
        '
        Me.TranspGLbOff7.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.TranspGLbOff7.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff7.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff7.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff7.Name = "TranspGLbOff7"
        Me.TranspGLbOff7.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff7.TabIndex = 1597
        Me.TranspGLbOff7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.TranspGLbOff7.UseVisualStyleBackColor = False
        '
        'volumeminzer7raiser
        '
        Me.volumeminzer7raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer7raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer7raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer7raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer7raiser.Name = "volumeminzer7raiser"
        Me.volumeminzer7raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer7raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer7raiser.TabIndex = 1207
        Me.volumeminzer7raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer7raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'volumeminzer7
        '
        Me.volumeminzer7.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer7.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer7.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer7.Name = "volumeminzer7"
        Me.volumeminzer7.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer7.TabIndex = 1197
        Me.volumeminzer7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer7, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SearchPicfiles7
        '
        Me.SearchPicfiles7.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles7.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles7.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles7.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles7.Name = "SearchPicfiles7"
        Me.SearchPicfiles7.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles7.TabIndex = 1136
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles7, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles7.UseVisualStyleBackColor = False
        '
        'SearchFiles7
        '
        Me.SearchFiles7.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles7.FlatAppearance.BorderSize = 0
        Me.SearchFiles7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles7.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles7.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles7.Name = "SearchFiles7"
        Me.SearchFiles7.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles7.TabIndex = 1135
        Me.ToolTip2.SetToolTip(Me.SearchFiles7, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles7.UseVisualStyleBackColor = False
        '
        'GotoWebPage7
        '
        Me.GotoWebPage7.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage7.FlatAppearance.BorderSize = 0
        Me.GotoWebPage7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage7.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage7.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage7.Name = "GotoWebPage7"
        Me.GotoWebPage7.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage7.TabIndex = 1134
        Me.ToolTip2.SetToolTip(Me.GotoWebPage7, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage7.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw7
        '
        Me.HideWebPgBrw7.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw7.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw7.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw7.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw7.Name = "HideWebPgBrw7"
        Me.HideWebPgBrw7.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw7.TabIndex = 1133
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw7, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw7.UseVisualStyleBackColor = False
        '
        'playerView7
        '
        Me.playerView7.BackColor = System.Drawing.Color.Transparent
        Me.playerView7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView7.FlatAppearance.BorderSize = 0
        Me.playerView7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView7.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView7.Location = New System.Drawing.Point(79, 48)
        Me.playerView7.Name = "playerView7"
        Me.playerView7.Size = New System.Drawing.Size(15, 15)
        Me.playerView7.TabIndex = 1132
        Me.ToolTip2.SetToolTip(Me.playerView7, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView7.UseVisualStyleBackColor = False
        '
        'ViewWebBrw7
        '
        Me.ViewWebBrw7.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw7.Enabled = False
        Me.ViewWebBrw7.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw7.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw7.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw7.Name = "ViewWebBrw7"
        Me.ViewWebBrw7.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw7.TabIndex = 1131
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw7, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw7.UseVisualStyleBackColor = False
        '
        'playerhide7
        '
        Me.playerhide7.BackColor = System.Drawing.Color.Transparent
        Me.playerhide7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide7.FlatAppearance.BorderSize = 0
        Me.playerhide7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide7.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide7.Location = New System.Drawing.Point(64, 48)
        Me.playerhide7.Name = "playerhide7"
        Me.playerhide7.Size = New System.Drawing.Size(15, 15)
        Me.playerhide7.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.playerhide7, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide7.UseVisualStyleBackColor = False
        '
        'TrackBar7
        '
        Me.TrackBar7.BackColor = System.Drawing.Color.Black
        Me.TrackBar7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar7.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar7.Maximum = 100
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar7.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar7.TabIndex = 1026
        Me.TrackBar7.Tag = ""
        Me.TrackBar7.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'webpage7zoom7
        '
        Me.webpage7zoom7.BackColor = System.Drawing.Color.Transparent
        Me.webpage7zoom7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage7zoom7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage7zoom7.FlatAppearance.BorderSize = 0
        Me.webpage7zoom7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage7zoom7.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage7zoom7.Location = New System.Drawing.Point(195, 49)
        Me.webpage7zoom7.Name = "webpage7zoom7"
        Me.webpage7zoom7.Size = New System.Drawing.Size(15, 15)
        Me.webpage7zoom7.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.webpage7zoom7, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage7zoom7.UseVisualStyleBackColor = False
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar7.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar7.MarqueeAnimationSpeed = 1000
        Me.ProgressBar7.Maximum = 1000000
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar7.Step = 1
        Me.ProgressBar7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar7.TabIndex = 1023
        Me.ToolTip2.SetToolTip(Me.ProgressBar7, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Groupdown7
        '
        Me.Groupdown7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown7.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown7.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown7.Name = "Groupdown7"
        Me.Groupdown7.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown7.TabIndex = 1241
        Me.Groupdown7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown7, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch7
        '
        Me.songsearch7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch7.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch7.Location = New System.Drawing.Point(45, 48)
        Me.songsearch7.Name = "songsearch7"
        Me.songsearch7.Size = New System.Drawing.Size(16, 16)
        Me.songsearch7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch7.TabIndex = 1239
        Me.songsearch7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch7, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox7
        '
        Me.plyerPCbox7.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox7.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.plyerPCbox7.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox7.Name = "plyerPCbox7"
        Me.plyerPCbox7.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox7.TabIndex = 1225
        Me.plyerPCbox7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox7, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox7
        '
        Me.InfoBox7.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.InfoBox7.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox7.ForeColor = System.Drawing.Color.White
        Me.InfoBox7.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox7.Name = "InfoBox7"
        Me.InfoBox7.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox7.TabIndex = 1595
        Me.InfoBox7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox7, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox7.UseVisualStyleBackColor = False
        '
        'TCount7
        '
        Me.TCount7.AutoEllipsis = True
        Me.TCount7.AutoSize = True
        Me.TCount7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount7.ForeColor = System.Drawing.Color.White
        Me.TCount7.Location = New System.Drawing.Point(186, 175)
        Me.TCount7.Name = "TCount7"
        Me.TCount7.Size = New System.Drawing.Size(2, 13)
        Me.TCount7.TabIndex = 1241
        Me.TCount7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount7, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt7
        '
        Me.fintimetxt7.AutoEllipsis = True
        Me.fintimetxt7.AutoSize = True
        Me.fintimetxt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt7.ForeColor = System.Drawing.Color.White
        Me.fintimetxt7.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt7.Name = "fintimetxt7"
        Me.fintimetxt7.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt7.TabIndex = 1245
        Me.fintimetxt7.Text = "S"
        Me.fintimetxt7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt7, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Pro" & _
                "gramado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'PlayStime7
        '
        Me.PlayStime7.AutoEllipsis = True
        Me.PlayStime7.AutoSize = True
        Me.PlayStime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime7.ForeColor = System.Drawing.Color.White
        Me.PlayStime7.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime7.Name = "PlayStime7"
        Me.PlayStime7.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime7.TabIndex = 1239
        Me.PlayStime7.Text = "S"
        Me.PlayStime7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime7, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en seg" & _
                "undos.")
        '
        'GroupUp7
        '
        Me.GroupUp7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp7.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp7.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp7.Name = "GroupUp7"
        Me.GroupUp7.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp7.TabIndex = 1241
        Me.GroupUp7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp7, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft7
        '
        Me.songMinleft7.AutoEllipsis = True
        Me.songMinleft7.AutoSize = True
        Me.songMinleft7.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft7.ForeColor = System.Drawing.Color.White
        Me.songMinleft7.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft7.Name = "songMinleft7"
        Me.songMinleft7.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft7.TabIndex = 1604
        Me.songMinleft7.Text = "M.SS"
        Me.songMinleft7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft7, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selección.")
        '
        'songinMin7
        '
        Me.songinMin7.AutoEllipsis = True
        Me.songinMin7.AutoSize = True
        Me.songinMin7.BackColor = System.Drawing.Color.Transparent
        Me.songinMin7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin7.ForeColor = System.Drawing.Color.White
        Me.songinMin7.Location = New System.Drawing.Point(36, 175)
        Me.songinMin7.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin7.Name = "songinMin7"
        Me.songinMin7.Size = New System.Drawing.Size(25, 13)
        Me.songinMin7.TabIndex = 1603
        Me.songinMin7.Text = "M.SS"
        Me.songinMin7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin7, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicQuick7
        '
        Me.PicQuick7.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick7.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick7.Name = "PicQuick7"
        Me.PicQuick7.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick7.TabIndex = 1602
        Me.PicQuick7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick7, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia p" & _
                "ara seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerGroup8
        '
        Me.PlayerGroup8.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup8.Controls.Add(Me.mfLabel8)
        Me.PlayerGroup8.Controls.Add(Me.faLabel8)
        Me.PlayerGroup8.Controls.Add(Me.playergrpcontrls8)
        Me.PlayerGroup8.Controls.Add(Me.volumeminzer8raiser)
        Me.PlayerGroup8.Controls.Add(Me.volumeminzer8)
        Me.PlayerGroup8.Controls.Add(Me.SearchPicfiles8)
        Me.PlayerGroup8.Controls.Add(Me.SearchFiles8)
        Me.PlayerGroup8.Controls.Add(Me.GotoWebPage8)
        Me.PlayerGroup8.Controls.Add(Me.HideWebPgBrw8)
        Me.PlayerGroup8.Controls.Add(Me.playerView8)
        Me.PlayerGroup8.Controls.Add(Me.ViewWebBrw8)
        Me.PlayerGroup8.Controls.Add(Me.playerhide8)
        Me.PlayerGroup8.Controls.Add(Me.TrackBar8)
        Me.PlayerGroup8.Controls.Add(Me.webpage8zoom8)
        Me.PlayerGroup8.Controls.Add(Me.ProgressBar8)
        Me.PlayerGroup8.Controls.Add(Me.Groupdown8)
        Me.PlayerGroup8.Controls.Add(Me.songsearch8)
        Me.PlayerGroup8.Controls.Add(Me.plyerPCbox8)
        Me.PlayerGroup8.Controls.Add(Me.InfoBox8)
        Me.PlayerGroup8.Controls.Add(Me.TCount8)
        Me.PlayerGroup8.Controls.Add(Me.fintimetxt8)
        Me.PlayerGroup8.Controls.Add(Me.PlayStime8)
        Me.PlayerGroup8.Controls.Add(Me.GroupUp8)
        Me.PlayerGroup8.Controls.Add(Me.songMinleft8)
        Me.PlayerGroup8.Controls.Add(Me.songinMin8)
        Me.PlayerGroup8.Controls.Add(Me.PicQuick8)
        Me.PlayerGroup8.Location = New System.Drawing.Point(650, 329)
        Me.PlayerGroup8.Name = "PlayerGroup8"
        Me.PlayerGroup8.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup8.TabIndex = 1036
        Me.PlayerGroup8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup8, "Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel8
        '
        Me.mfLabel8.AutoEllipsis = True
        Me.mfLabel8.AutoSize = True
        Me.mfLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel8.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel8.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel8.Name = "mfLabel8"
        Me.mfLabel8.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel8.TabIndex = 1597
        Me.mfLabel8.Text = "MF"
        Me.mfLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel8, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel8.Visible = False
        '
        'faLabel8
        '
        Me.faLabel8.AutoEllipsis = True
        Me.faLabel8.AutoSize = True
        Me.faLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel8.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel8.Location = New System.Drawing.Point(45, 105)
        Me.faLabel8.Name = "faLabel8"
        Me.faLabel8.Size = New System.Drawing.Size(15, 13)
        Me.faLabel8.TabIndex = 1596
        Me.faLabel8.Text = "FA"
        Me.faLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel8, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel8.Visible = False
        '
        'playergrpcontrls8
        '
        Me.playergrpcontrls8.Controls.Add(Me.ElimNateAllSelec8)
        Me.playergrpcontrls8.Controls.Add(Me.srchnum8)
        Me.playergrpcontrls8.Controls.Add(Me.search8)
        Me.playergrpcontrls8.Controls.Add(Me.Go8)
        Me.playergrpcontrls8.Controls.Add(Me.RepeatCB8)
        Me.playergrpcontrls8.Controls.Add(Me.MuteCB8)
        Me.playergrpcontrls8.Controls.Add(Me.songsearcherup8)
        Me.playergrpcontrls8.Controls.Add(Me.CheckBoxPly8AutVol)
        Me.playergrpcontrls8.Controls.Add(Me.RemoveAllSelec8)
        Me.playergrpcontrls8.Controls.Add(Me.saveplaylist8)
        Me.playergrpcontrls8.Controls.Add(Me.openplaylist8)
        Me.playergrpcontrls8.Controls.Add(Me.backselec8)
        Me.playergrpcontrls8.Controls.Add(Me.fowardselec8)
        Me.playergrpcontrls8.Controls.Add(Me.Selectlist8)
        Me.playergrpcontrls8.Controls.Add(Me.removeselec8)
        Me.playergrpcontrls8.Controls.Add(Me.playselec8)
        Me.playergrpcontrls8.Controls.Add(Me.stopselec8)
        Me.playergrpcontrls8.Controls.Add(Me.Unpause8)
        Me.playergrpcontrls8.Controls.Add(Me.Pause8)
        Me.playergrpcontrls8.Controls.Add(Me.srchautoplay8)
        Me.playergrpcontrls8.Controls.Add(Me.TranspGLbOff8)
        Me.playergrpcontrls8.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls8.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls8.Name = "playergrpcontrls8"
        Me.playergrpcontrls8.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls8.TabIndex = 1215
        Me.playergrpcontrls8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls8, "Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ElimNateAllSelec8
        '
        Me.ElimNateAllSelec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec8.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec8.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec8.Name = "ElimNateAllSelec8"
        Me.ElimNateAllSelec8.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec8.TabIndex = 1252
        Me.ElimNateAllSelec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec8, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        '
        'srchnum8
        '
        Me.srchnum8.BackColor = System.Drawing.Color.Khaki
        Me.srchnum8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum8.Location = New System.Drawing.Point(124, 44)
        Me.srchnum8.Name = "srchnum8"
        Me.srchnum8.Size = New System.Drawing.Size(36, 20)
        Me.srchnum8.TabIndex = 1251
        '
        'search8
        '
        Me.search8.BackColor = System.Drawing.Color.Peru
        Me.search8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search8.Location = New System.Drawing.Point(17, 44)
        Me.search8.Name = "search8"
        Me.search8.Size = New System.Drawing.Size(100, 20)
        Me.search8.TabIndex = 1250
        '
        'Go8
        '
        Me.Go8.BackColor = System.Drawing.Color.Transparent
        Me.Go8.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go8.FlatAppearance.BorderSize = 0
        Me.Go8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go8.Location = New System.Drawing.Point(4, 49)
        Me.Go8.Name = "Go8"
        Me.Go8.Size = New System.Drawing.Size(10, 11)
        Me.Go8.TabIndex = 1247
        Me.Go8.UseVisualStyleBackColor = False
        '
        'RepeatCB8
        '
        Me.RepeatCB8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB8.AutoSize = True
        Me.RepeatCB8.BackColor = System.Drawing.Color.Black
        Me.RepeatCB8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB8.ForeColor = System.Drawing.Color.White
        Me.RepeatCB8.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB8.Name = "RepeatCB8"
        Me.RepeatCB8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB8.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB8.TabIndex = 896
        Me.RepeatCB8.Text = "Repeat Selection"
        Me.ToolTip2.SetToolTip(Me.RepeatCB8, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB8.UseVisualStyleBackColor = False
        '
        'MuteCB8
        '
        Me.MuteCB8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB8.AutoSize = True
        Me.MuteCB8.BackColor = System.Drawing.Color.Black
        Me.MuteCB8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB8.ForeColor = System.Drawing.Color.White
        Me.MuteCB8.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB8.Name = "MuteCB8"
        Me.MuteCB8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB8.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB8.TabIndex = 1027
        Me.MuteCB8.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MuteCB8, "Silenciar Selección.")
        Me.MuteCB8.UseVisualStyleBackColor = False
        '
        'songsearcherup8
        '
        Me.songsearcherup8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup8.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup8.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup8.Name = "songsearcherup8"
        Me.songsearcherup8.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup8.TabIndex = 1248
        Me.songsearcherup8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup8, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CheckBoxPly8AutVol
        '
        Me.CheckBoxPly8AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly8AutVol.AutoSize = True
        Me.CheckBoxPly8AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly8AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly8AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly8AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly8AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly8AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly8AutVol.Name = "CheckBoxPly8AutVol"
        Me.CheckBoxPly8AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly8AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly8AutVol.TabIndex = 1184
        Me.CheckBoxPly8AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly8AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly8AutVol.UseVisualStyleBackColor = False
        '
        'RemoveAllSelec8
        '
        Me.RemoveAllSelec8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec8.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec8.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec8.Name = "RemoveAllSelec8"
        Me.RemoveAllSelec8.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec8.TabIndex = 1216
        Me.RemoveAllSelec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec8, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player" & _
                " to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        '
        'saveplaylist8
        '
        Me.saveplaylist8.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist8.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist8.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist8.Name = "saveplaylist8"
        Me.saveplaylist8.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist8.TabIndex = 1214
        Me.saveplaylist8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist8, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'openplaylist8
        '
        Me.openplaylist8.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist8.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist8.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist8.Name = "openplaylist8"
        Me.openplaylist8.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist8.TabIndex = 1213
        Me.openplaylist8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist8, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'backselec8
        '
        Me.backselec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec8.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec8.Location = New System.Drawing.Point(76, 15)
        Me.backselec8.Name = "backselec8"
        Me.backselec8.Size = New System.Drawing.Size(16, 16)
        Me.backselec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec8.TabIndex = 1199
        Me.backselec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec8, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'fowardselec8
        '
        Me.fowardselec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec8.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec8.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec8.Name = "fowardselec8"
        Me.fowardselec8.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec8.TabIndex = 1198
        Me.fowardselec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec8, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'Selectlist8
        '
        Me.Selectlist8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Selectlist8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selectlist8.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Selectlist8.Location = New System.Drawing.Point(9, 15)
        Me.Selectlist8.Name = "Selectlist8"
        Me.Selectlist8.Size = New System.Drawing.Size(16, 16)
        Me.Selectlist8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Selectlist8.TabIndex = 891
        Me.Selectlist8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Selectlist8, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'removeselec8
        '
        Me.removeselec8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec8.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec8.Location = New System.Drawing.Point(168, 15)
        Me.removeselec8.Name = "removeselec8"
        Me.removeselec8.Size = New System.Drawing.Size(16, 16)
        Me.removeselec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec8.TabIndex = 893
        Me.removeselec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec8, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'playselec8
        '
        Me.playselec8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec8.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec8.Location = New System.Drawing.Point(99, 15)
        Me.playselec8.Name = "playselec8"
        Me.playselec8.Size = New System.Drawing.Size(16, 16)
        Me.playselec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec8.TabIndex = 892
        Me.playselec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec8, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        '
        'stopselec8
        '
        Me.stopselec8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopselec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec8.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec8.Location = New System.Drawing.Point(53, 15)
        Me.stopselec8.Name = "stopselec8"
        Me.stopselec8.Size = New System.Drawing.Size(16, 16)
        Me.stopselec8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec8.TabIndex = 894
        Me.stopselec8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec8, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        Me.Unpause8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause8.Image = Global.PELNELIA.My.Resources.Resources.control_pause
    End Sub

End Class
