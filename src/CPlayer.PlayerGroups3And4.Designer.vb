Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart67()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.ToolTip2.SetToolTip(Me.saveplaylist3, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        Me.openplaylist3.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist3.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist3.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist3.Name = "openplaylist3"
        Me.openplaylist3.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist3.TabIndex = 1211
        Me.openplaylist3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist3, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        Me.Selectlist3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Selectlist3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selectlist3.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Selectlist3.Location = New System.Drawing.Point(9, 15)
        Me.Selectlist3.Name = "Selectlist3"
        Me.Selectlist3.Size = New System.Drawing.Size(16, 16)
        Me.Selectlist3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Selectlist3.TabIndex = 878
        Me.Selectlist3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Selectlist3, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        Me.playselec3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playselec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec3.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec3.Location = New System.Drawing.Point(99, 15)
        Me.playselec3.Name = "playselec3"
        Me.playselec3.Size = New System.Drawing.Size(16, 16)
        Me.playselec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec3.TabIndex = 879
        Me.playselec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec3, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        Me.removeselec3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeselec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec3.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec3.Location = New System.Drawing.Point(168, 15)
        Me.removeselec3.Name = "removeselec3"
        Me.removeselec3.Size = New System.Drawing.Size(16, 16)
        Me.removeselec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec3.TabIndex = 880
        Me.removeselec3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec3, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        Me.Unpause3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause3.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause3.Location = New System.Drawing.Point(100, 15)
        Me.Unpause3.Name = "Unpause3"
        Me.Unpause3.Size = New System.Drawing.Size(16, 16)
        Me.Unpause3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause3.TabIndex = 1213
        Me.Unpause3.TabStop = False
        Me.Unpause3.Visible = False
        Me.Pause3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause3.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause3.Location = New System.Drawing.Point(100, 15)
        Me.Pause3.Name = "Pause3"
        Me.Pause3.Size = New System.Drawing.Size(16, 16)
        Me.Pause3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause3.TabIndex = 1213
        Me.Pause3.TabStop = False
        Me.Pause3.Visible = False
        Me.SrchAutoPlay3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SrchAutoPlay3.AutoSize = True
        Me.SrchAutoPlay3.BackColor = System.Drawing.Color.Black
        Me.SrchAutoPlay3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SrchAutoPlay3.FlatAppearance.BorderSize = 0
        Me.SrchAutoPlay3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchAutoPlay3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchAutoPlay3.ForeColor = System.Drawing.Color.White
        Me.SrchAutoPlay3.Location = New System.Drawing.Point(168, -21)
        Me.SrchAutoPlay3.Name = "SrchAutoPlay3"
        Me.SrchAutoPlay3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrchAutoPlay3.Size = New System.Drawing.Size(12, 11)
        Me.SrchAutoPlay3.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.SrchAutoPlay3, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.SrchAutoPlay3.UseVisualStyleBackColor = False
        Me.TranspGLbOff3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), MOUSEEVENTF_MIDDLEUP, MOUSEEVENTF_MIDDLEUP)
        Me.TranspGLbOff3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff3.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff3.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff3.Name = "TranspGLbOff3"
        Me.TranspGLbOff3.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff3.TabIndex = 1597
        Me.TranspGLbOff3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.TranspGLbOff3, resources.GetString("TranspGLbOff3.ToolTip"))
        Me.TranspGLbOff3.UseVisualStyleBackColor = False
        Me.GotoWebPage3.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage3.FlatAppearance.BorderSize = 0
        Me.GotoWebPage3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage3.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage3.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage3.Name = "GotoWebPage3"
        Me.GotoWebPage3.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage3.TabIndex = 1157
        Me.ToolTip2.SetToolTip(Me.GotoWebPage3, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage3.UseVisualStyleBackColor = False
        Me.HideWebPgBrw3.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw3.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw3.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw3.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw3.Name = "HideWebPgBrw3"
        Me.HideWebPgBrw3.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw3.TabIndex = 1156
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw3, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw3.UseVisualStyleBackColor = False
        Me.playerView3.BackColor = System.Drawing.Color.Transparent
        Me.playerView3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView3.FlatAppearance.BorderSize = 0
        Me.playerView3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView3.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView3.Location = New System.Drawing.Point(79, 48)
        Me.playerView3.Name = "playerView3"
        Me.playerView3.Size = New System.Drawing.Size(15, 15)
        Me.playerView3.TabIndex = 1155
        Me.ToolTip2.SetToolTip(Me.playerView3, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView3.UseVisualStyleBackColor = False
        Me.ViewWebBrw3.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw3.Enabled = False
        Me.ViewWebBrw3.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw3.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw3.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw3.Name = "ViewWebBrw3"
        Me.ViewWebBrw3.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw3.TabIndex = 1154
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw3, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw3.UseVisualStyleBackColor = False
        Me.playerhide3.BackColor = System.Drawing.Color.Transparent
        Me.playerhide3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide3.FlatAppearance.BorderSize = 0
        Me.playerhide3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide3.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEUP, 48)
        Me.playerhide3.Name = "playerhide3"
        Me.playerhide3.Size = New System.Drawing.Size(15, 15)
        Me.playerhide3.TabIndex = 1153
        Me.ToolTip2.SetToolTip(Me.playerhide3, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide3.UseVisualStyleBackColor = False
        Me.SearchFiles3.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles3.FlatAppearance.BorderSize = 0
        Me.SearchFiles3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles3.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles3.Location = New System.Drawing.Point(7, 48)
        Me.SearchFiles3.Name = "SearchFiles3"
        Me.SearchFiles3.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles3.TabIndex = 886
        Me.ToolTip2.SetToolTip(Me.SearchFiles3, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles3.UseVisualStyleBackColor = False
        Me.webpage3zoom3.BackColor = System.Drawing.Color.Transparent
        Me.webpage3zoom3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage3zoom3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage3zoom3.FlatAppearance.BorderSize = 0
        Me.webpage3zoom3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage3zoom3.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage3zoom3.Location = New System.Drawing.Point(195, 49)
        Me.webpage3zoom3.Name = "webpage3zoom3"
        Me.webpage3zoom3.Size = New System.Drawing.Size(15, 15)
        Me.webpage3zoom3.TabIndex = 1152
        Me.ToolTip2.SetToolTip(Me.webpage3zoom3, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage3zoom3.UseVisualStyleBackColor = False
        Me.SearchPicfiles3.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles3.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles3.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles3.Location = New System.Drawing.Point(23, 48)
        Me.SearchPicfiles3.Name = "SearchPicfiles3"
        Me.SearchPicfiles3.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles3.TabIndex = 885
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles3, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles3.UseVisualStyleBackColor = False
        Me.ProgressBar3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar3.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar3.MarqueeAnimationSpeed = 1000
        Me.ProgressBar3.Maximum = 1000000
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar3.Step = 1
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 1021
        Me.ToolTip2.SetToolTip(Me.ProgressBar3, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player t" & _
                "o desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Groupdown3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown3.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown3.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown3.Name = "Groupdown3"
        Me.Groupdown3.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown3.TabIndex = 1238
        Me.Groupdown3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown3, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        Me.songsearch3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch3.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch3.Location = New System.Drawing.Point(44, 48)
        Me.songsearch3.Name = "songsearch3"
        Me.songsearch3.Size = New System.Drawing.Size(16, 16)
        Me.songsearch3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch3.TabIndex = 1238
        Me.songsearch3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch3, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        Me.plyerPcbox3.BackColor = System.Drawing.Color.Transparent
        Me.plyerPcbox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPcbox3.Image = Global.PELNELIA.My.Resources.Resources.user_business
        Me.plyerPcbox3.Location = New System.Drawing.Point(99, 44)
        Me.plyerPcbox3.Name = "plyerPcbox3"
        Me.plyerPcbox3.Size = New System.Drawing.Size(18, 18)
        Me.plyerPcbox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPcbox3.TabIndex = 1225
        Me.plyerPcbox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPcbox3, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        Me.volumeminzer3raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer3raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer3raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer3raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer3raiser.Name = "volumeminzer3raiser"
        Me.volumeminzer3raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer3raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer3raiser.TabIndex = 1205
        Me.volumeminzer3raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer3raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.volumeminzer3.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer3.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer3.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer3.Name = "volumeminzer3"
        Me.volumeminzer3.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer3.TabIndex = 1196
        Me.volumeminzer3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer3, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TrackBar3.BackColor = System.Drawing.Color.Black
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar3.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar3.TabIndex = 1014
        Me.TrackBar3.Tag = ""
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.InfoBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), MOUSEEVENTF_MIDDLEUP, MOUSEEVENTF_MIDDLEUP)
        Me.InfoBox3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox3.ForeColor = System.Drawing.Color.White
        Me.InfoBox3.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox3.Name = "InfoBox3"
        Me.InfoBox3.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox3.TabIndex = 1595
        Me.InfoBox3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox3, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Infor" & _
                "mación corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox3.UseVisualStyleBackColor = False
        Me.PlayStime3.AutoEllipsis = True
        Me.PlayStime3.AutoSize = True
        Me.PlayStime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime3.ForeColor = System.Drawing.Color.White
        Me.PlayStime3.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime3.Name = "PlayStime3"
        Me.PlayStime3.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime3.TabIndex = 1236
        Me.PlayStime3.Text = "S"
        Me.PlayStime3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime3, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selección en segundos.")
        Me.fintimetxt3.AutoEllipsis = True
        Me.fintimetxt3.AutoSize = True
        Me.fintimetxt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt3.ForeColor = System.Drawing.Color.White
        Me.fintimetxt3.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt3.Name = "fintimetxt3"
        Me.fintimetxt3.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt3.TabIndex = 1244
        Me.fintimetxt3.Text = "S"
        Me.fintimetxt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt3, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & _
                "iempo Programado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        Me.TCount3.AutoEllipsis = True
        Me.TCount3.AutoSize = True
        Me.TCount3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount3.ForeColor = System.Drawing.Color.White
        Me.TCount3.Location = New System.Drawing.Point(186, 175)
        Me.TCount3.Name = "TCount3"
        Me.TCount3.Size = New System.Drawing.Size(2, 13)
        Me.TCount3.TabIndex = 1238
        Me.TCount3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount3, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GroupUp3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp3.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp3.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp3.Name = "GroupUp3"
        Me.GroupUp3.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp3.TabIndex = 1238
        Me.GroupUp3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp3, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.songMinleft3.AutoEllipsis = True
        Me.songMinleft3.AutoSize = True
        Me.songMinleft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft3.ForeColor = System.Drawing.Color.White
        Me.songMinleft3.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft3.Name = "songMinleft3"
        Me.songMinleft3.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft3.TabIndex = 1600
        Me.songMinleft3.Text = "M.SS"
        Me.songMinleft3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft3, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restante de la selecci" & _
                "ón.")
        Me.songinMin3.AutoEllipsis = True
        Me.songinMin3.AutoSize = True
        Me.songinMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin3.ForeColor = System.Drawing.Color.White
        Me.songinMin3.Location = New System.Drawing.Point(36, 175)
        Me.songinMin3.Name = "songinMin3"
        Me.songinMin3.Size = New System.Drawing.Size(25, 13)
        Me.songinMin3.TabIndex = 1598
        Me.songinMin3.Text = "M.SS"
        Me.songinMin3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin3, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selecc" & _
                "ión." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicQuick3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick3.Location = New System.Drawing.Point(11, 174)
        Me.PicQuick3.Name = "PicQuick3"
        Me.PicQuick3.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick3.TabIndex = 1599
        Me.PicQuick3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick3, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para seleccionar " & _
                "una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerGroup4.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup4.Controls.Add(Me.mfLabel4)
        Me.PlayerGroup4.Controls.Add(Me.faLabel4)
        Me.PlayerGroup4.Controls.Add(Me.playergrpcontrls4)
        Me.PlayerGroup4.Controls.Add(Me.volumeminzer4raiser)
        Me.PlayerGroup4.Controls.Add(Me.volumeminzer4)
        Me.PlayerGroup4.Controls.Add(Me.GotoWebPage4)
        Me.PlayerGroup4.Controls.Add(Me.HideWebPgBrw4)
        Me.PlayerGroup4.Controls.Add(Me.playerView4)
        Me.PlayerGroup4.Controls.Add(Me.ViewWebBrw4)
        Me.PlayerGroup4.Controls.Add(Me.playerhide4)
        Me.PlayerGroup4.Controls.Add(Me.TrackBar4)
        Me.PlayerGroup4.Controls.Add(Me.SearchPicfiles4)
        Me.PlayerGroup4.Controls.Add(Me.SearchFiles4)
        Me.PlayerGroup4.Controls.Add(Me.webpage4zoom4)
        Me.PlayerGroup4.Controls.Add(Me.ProgressBar4)
        Me.PlayerGroup4.Controls.Add(Me.Groupdown4)
        Me.PlayerGroup4.Controls.Add(Me.songsearch4)
        Me.PlayerGroup4.Controls.Add(Me.plyerPCbox4)
        Me.PlayerGroup4.Controls.Add(Me.InfoBox4)
        Me.PlayerGroup4.Controls.Add(Me.PlayStime4)
        Me.PlayerGroup4.Controls.Add(Me.fintimetxt4)
        Me.PlayerGroup4.Controls.Add(Me.TCount4)
        Me.PlayerGroup4.Controls.Add(Me.GroupUp4)
        Me.PlayerGroup4.Controls.Add(Me.songMinleft4)
        Me.PlayerGroup4.Controls.Add(Me.songinMin4)
        Me.PlayerGroup4.Controls.Add(Me.PicQuick4)
        Me.PlayerGroup4.Location = New System.Drawing.Point(650, 25)
        Me.PlayerGroup4.Name = "PlayerGroup4"
        Me.PlayerGroup4.Size = New System.Drawing.Size(217, 38)
        Me.PlayerGroup4.TabIndex = 1127
        Me.PlayerGroup4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayerGroup4, "Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.mfLabel4.AutoEllipsis = True
        Me.mfLabel4.AutoSize = True
        Me.mfLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel4.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel4.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel4.Name = "mfLabel4"
        Me.mfLabel4.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel4.TabIndex = 1597
        Me.mfLabel4.Text = "MF"
        Me.mfLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.mfLabel4, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel4.Visible = False
        Me.faLabel4.AutoEllipsis = True
        Me.faLabel4.AutoSize = True
        Me.faLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel4.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel4.Location = New System.Drawing.Point(45, 105)
        Me.faLabel4.Name = "faLabel4"
        Me.faLabel4.Size = New System.Drawing.Size(15, 13)
        Me.faLabel4.TabIndex = 1596
        Me.faLabel4.Text = "FA"
        Me.faLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.faLabel4, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel4.Visible = False
        Me.playergrpcontrls4.Controls.Add(Me.ElimNateAllSelec4)
        Me.playergrpcontrls4.Controls.Add(Me.RepeatCB4)
        Me.playergrpcontrls4.Controls.Add(Me.CheckBoxPly4AutVol)
        Me.playergrpcontrls4.Controls.Add(Me.MuteCB4)
        Me.playergrpcontrls4.Controls.Add(Me.srchnum4)
        Me.playergrpcontrls4.Controls.Add(Me.search4)
        Me.playergrpcontrls4.Controls.Add(Me.Go4)
        Me.playergrpcontrls4.Controls.Add(Me.songsearcherup4)
        Me.playergrpcontrls4.Controls.Add(Me.RemoveAllSelec4)
        Me.playergrpcontrls4.Controls.Add(Me.saveplaylist4)
        Me.playergrpcontrls4.Controls.Add(Me.playselec4)
        Me.playergrpcontrls4.Controls.Add(Me.openplaylist4)
        Me.playergrpcontrls4.Controls.Add(Me.Selectlist4)
        Me.playergrpcontrls4.Controls.Add(Me.fowardselec4)
        Me.playergrpcontrls4.Controls.Add(Me.stopselec4)
        Me.playergrpcontrls4.Controls.Add(Me.backselec4)
        Me.playergrpcontrls4.Controls.Add(Me.removeselec4)
        Me.playergrpcontrls4.Controls.Add(Me.Unpause4)
        Me.playergrpcontrls4.Controls.Add(Me.Pause4)
        Me.playergrpcontrls4.Controls.Add(Me.srchautoplay4)
        Me.playergrpcontrls4.Controls.Add(Me.TranspGLbOff4)
        Me.playergrpcontrls4.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls4.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls4.Name = "playergrpcontrls4"
        Me.playergrpcontrls4.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls4.TabIndex = 1213
        Me.playergrpcontrls4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls4, "Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ElimNateAllSelec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec4.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.ElimNateAllSelec4.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec4.Name = "ElimNateAllSelec4"
        Me.ElimNateAllSelec4.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec4.TabIndex = 1255
        Me.ElimNateAllSelec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ElimNateAllSelec4, "Remove all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover todas las selecciones.")
        Me.RepeatCB4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB4.AutoSize = True
        Me.RepeatCB4.BackColor = System.Drawing.Color.Black
        Me.RepeatCB4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB4.ForeColor = System.Drawing.Color.White
        Me.RepeatCB4.Location = New System.Drawing.Point(50, -38)
        Me.RepeatCB4.Name = "RepeatCB4"
        Me.RepeatCB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB4.Size = New System.Drawing.Size(85, 15)
        Me.RepeatCB4.TabIndex = 1254
        Me.RepeatCB4.Text = "Repeat Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RepeatCB4, "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatCB4.UseVisualStyleBackColor = False
        Me.CheckBoxPly4AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly4AutVol.AutoSize = True
        Me.CheckBoxPly4AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly4AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly4AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly4AutVol.Font = New System.Drawing.Font("Candara", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly4AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly4AutVol.Location = New System.Drawing.Point(50, -17)
        Me.CheckBoxPly4AutVol.Name = "CheckBoxPly4AutVol"
        Me.CheckBoxPly4AutVol.Size = New System.Drawing.Size(121, 15)
        Me.CheckBoxPly4AutVol.TabIndex = 1252
        Me.CheckBoxPly4AutVol.Text = "Automatic Volume Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxPly4AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly4AutVol.UseVisualStyleBackColor = False
        Me.MuteCB4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB4.AutoSize = True
        Me.MuteCB4.BackColor = System.Drawing.Color.Black
        Me.MuteCB4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB4.ForeColor = System.Drawing.Color.White
        Me.MuteCB4.Location = New System.Drawing.Point(50, -59)
        Me.MuteCB4.Name = "MuteCB4"
        Me.MuteCB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB4.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB4.TabIndex = 1253
        Me.MuteCB4.Text = "Mute Selection"
        Me.ToolTip2.SetToolTip(Me.MuteCB4, "Silenciar Selección.")
        Me.MuteCB4.UseVisualStyleBackColor = False
        Me.srchnum4.BackColor = System.Drawing.Color.Khaki
        Me.srchnum4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum4.Location = New System.Drawing.Point(124, 44)
        Me.srchnum4.Name = "srchnum4"
        Me.srchnum4.Size = New System.Drawing.Size(36, 20)
        Me.srchnum4.TabIndex = 1251
        Me.search4.BackColor = System.Drawing.Color.Peru
        Me.search4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search4.Location = New System.Drawing.Point(17, 44)
        Me.search4.Name = "search4"
        Me.search4.Size = New System.Drawing.Size(100, 20)
        Me.search4.TabIndex = 1250
        Me.Go4.BackColor = System.Drawing.Color.Transparent
        Me.Go4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go4.FlatAppearance.BorderSize = 0
        Me.Go4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go4.Location = New System.Drawing.Point(5, 49)
        Me.Go4.Name = "Go4"
        Me.Go4.Size = New System.Drawing.Size(10, 11)
        Me.Go4.TabIndex = 1247
        Me.Go4.UseVisualStyleBackColor = False
        Me.songsearcherup4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup4.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup4.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup4.Name = "songsearcherup4"
        Me.songsearcherup4.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup4.TabIndex = 1248
        Me.songsearcherup4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearcherup4, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RemoveAllSelec4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RemoveAllSelec4.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.RemoveAllSelec4.Location = New System.Drawing.Point(191, 15)
        Me.RemoveAllSelec4.Name = "RemoveAllSelec4"
        Me.RemoveAllSelec4.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec4.TabIndex = 1213
        Me.RemoveAllSelec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelec4, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to" & _
                " desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada.")
        Me.saveplaylist4.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist4.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist4.Location = New System.Drawing.Point(145, 15)
        Me.saveplaylist4.Name = "saveplaylist4"
        Me.saveplaylist4.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist4.TabIndex = 1214
        Me.saveplaylist4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist4, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        Me.playselec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec4.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec4.Location = New System.Drawing.Point(99, 15)
        Me.playselec4.Name = "playselec4"
        Me.playselec4.Size = New System.Drawing.Size(16, 16)
        Me.playselec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec4.TabIndex = 1205
        Me.playselec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playselec4, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha el Reproductor.")
        Me.openplaylist4.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist4.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist4.Location = New System.Drawing.Point(30, 15)
        Me.openplaylist4.Name = "openplaylist4"
        Me.openplaylist4.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist4.TabIndex = 1213
        Me.openplaylist4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist4, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        Me.Selectlist4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selectlist4.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.Selectlist4.Location = New System.Drawing.Point(9, 15)
        Me.Selectlist4.Name = "Selectlist4"
        Me.Selectlist4.Size = New System.Drawing.Size(16, 16)
        Me.Selectlist4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Selectlist4.TabIndex = 427
        Me.Selectlist4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Selectlist4, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        Me.fowardselec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec4.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec4.Location = New System.Drawing.Point(122, 15)
        Me.fowardselec4.Name = "fowardselec4"
        Me.fowardselec4.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec4.TabIndex = 1128
        Me.fowardselec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.fowardselec4, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        Me.stopselec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec4.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec4.Location = New System.Drawing.Point(53, 15)
        Me.stopselec4.Name = "stopselec4"
        Me.stopselec4.Size = New System.Drawing.Size(16, 16)
        Me.stopselec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec4.TabIndex = 430
        Me.stopselec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.stopselec4, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        Me.backselec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec4.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec4.Location = New System.Drawing.Point(76, 15)
        Me.backselec4.Name = "backselec4"
        Me.backselec4.Size = New System.Drawing.Size(16, 16)
        Me.backselec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec4.TabIndex = 1127
        Me.backselec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.backselec4, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        Me.removeselec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec4.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec4.Location = New System.Drawing.Point(168, 15)
        Me.removeselec4.Name = "removeselec4"
        Me.removeselec4.Size = New System.Drawing.Size(16, 16)
        Me.removeselec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec4.TabIndex = 429
        Me.removeselec4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec4, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        Me.Unpause4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause4.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause4.Location = New System.Drawing.Point(100, 15)
        Me.Unpause4.Name = "Unpause4"
        Me.Unpause4.Size = New System.Drawing.Size(16, 16)
        Me.Unpause4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause4.TabIndex = 1214
        Me.Unpause4.TabStop = False
        Me.Unpause4.Visible = False
        Me.Pause4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause4.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause4.Location = New System.Drawing.Point(100, 15)
        Me.Pause4.Name = "Pause4"
        Me.Pause4.Size = New System.Drawing.Size(16, 16)
        Me.Pause4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause4.TabIndex = 1214
        Me.Pause4.TabStop = False
        Me.Pause4.Visible = False
        Me.srchautoplay4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay4.AutoSize = True
        Me.srchautoplay4.BackColor = System.Drawing.Color.Black
        Me.srchautoplay4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay4.ForeColor = System.Drawing.Color.White
        Me.srchautoplay4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.srchautoplay4.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay4.Name = "srchautoplay4"
        Me.srchautoplay4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay4.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay4.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay4, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay4.UseVisualStyleBackColor = False
        Me.TranspGLbOff4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), MOUSEEVENTF_MIDDLEUP, MOUSEEVENTF_MIDDLEUP)
        Me.TranspGLbOff4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.TranspGLbOff4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff4.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff4.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff4.Name = "TranspGLbOff4"
        Me.TranspGLbOff4.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff4.TabIndex = 1597
        Me.TranspGLbOff4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.TranspGLbOff4, resources.GetString("TranspGLbOff4.ToolTip"))
        Me.TranspGLbOff4.UseVisualStyleBackColor = False
        Me.volumeminzer4raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer4raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer4raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer4raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer4raiser.Name = "volumeminzer4raiser"
        Me.volumeminzer4raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer4raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer4raiser.TabIndex = 1204
        Me.volumeminzer4raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer4raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.volumeminzer4.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer4.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer4.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer4.Name = "volumeminzer4"
        Me.volumeminzer4.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer4.TabIndex = 1203
        Me.volumeminzer4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer4, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GotoWebPage4.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage4.FlatAppearance.BorderSize = 0
        Me.GotoWebPage4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage4.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage4.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage4.Name = "GotoWebPage4"
        Me.GotoWebPage4.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage4.TabIndex = 1126
        Me.ToolTip2.SetToolTip(Me.GotoWebPage4, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage4.UseVisualStyleBackColor = False
        Me.HideWebPgBrw4.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw4.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw4.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw4.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw4.Name = "HideWebPgBrw4"
        Me.HideWebPgBrw4.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw4.TabIndex = 1125
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw4, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw4.UseVisualStyleBackColor = False
        Me.playerView4.BackColor = System.Drawing.Color.Transparent
        Me.playerView4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView4.FlatAppearance.BorderSize = 0
        Me.playerView4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView4.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView4.Location = New System.Drawing.Point(79, 48)
        Me.playerView4.Name = "playerView4"
        Me.playerView4.Size = New System.Drawing.Size(15, 15)
        Me.playerView4.TabIndex = 1124
        Me.ToolTip2.SetToolTip(Me.playerView4, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView4.UseVisualStyleBackColor = False
        Me.ViewWebBrw4.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw4.Enabled = False
        Me.ViewWebBrw4.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw4.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw4.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw4.Name = "ViewWebBrw4"
        Me.ViewWebBrw4.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw4.TabIndex = 1116
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw4, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw4.UseVisualStyleBackColor = False
        Me.playerhide4.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
