Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart71()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        '
        'Unpause8
        '
        Me.Unpause8.Location = New System.Drawing.Point(100, 15)
        Me.Unpause8.Name = "Unpause8"
        Me.Unpause8.Size = New System.Drawing.Size(16, 16)
        Me.Unpause8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause8.TabIndex = 1218
        Me.Unpause8.TabStop = False
        Me.Unpause8.Visible = False
        '
        'Pause8
        '
        Me.Pause8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause8.Image = My.Resources.Resources.sil003407
        Me.Pause8.Location = New System.Drawing.Point(100, 15)
        Me.Pause8.Name = "Pause8"
        Me.Pause8.Size = New System.Drawing.Size(16, 16)
        Me.Pause8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause8.TabIndex = 1218
        Me.Pause8.TabStop = False
        Me.Pause8.Visible = False
        '
        'srchautoplay8
        '
        Me.srchautoplay8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay8.AutoSize = True
        Me.srchautoplay8.BackColor = System.Drawing.Color.Black
        Me.srchautoplay8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay8.ForeColor = System.Drawing.Color.White
        Me.srchautoplay8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.srchautoplay8.Location = New System.Drawing.Point(168, -21)
        Me.srchautoplay8.Name = "srchautoplay8"
        Me.srchautoplay8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay8.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay8.TabIndex = 1249
        Me.ToolTip2.SetToolTip(Me.srchautoplay8, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.srchautoplay8.UseVisualStyleBackColor = False
        '
        'TranspGLbOff8
        '
        Me.TranspGLbOff8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(MOUSEEVENTF_MIDDLEUP, Integer), CType(MOUSEEVENTF_MIDDLEUP, Integer))
        Me.TranspGLbOff8.BackgroundImage = My.Resources.Resources.Ph7
        Me.TranspGLbOff8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff8.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff8.Location = New System.Drawing.Point(3, 22)
        Me.TranspGLbOff8.Name = "TranspGLbOff8"
        Me.TranspGLbOff8.Size = New System.Drawing.Size(210, 2)
        Me.TranspGLbOff8.TabIndex = 1597
        Me.TranspGLbOff8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff8.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.TranspGLbOff8, resources.GetString("TranspGLbOff8.ToolTip"))
        Me.TranspGLbOff8.UseVisualStyleBackColor = False
        '
        'volumeminzer8raiser
        '
        Me.volumeminzer8raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer8raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer8raiser.Image = My.Resources.Resources.add
        Me.volumeminzer8raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer8raiser.Name = "volumeminzer8raiser"
        Me.volumeminzer8raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer8raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer8raiser.TabIndex = 1205
        Me.volumeminzer8raiser.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer8raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'volumeminzer8
        '
        Me.volumeminzer8.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer8.Image = My.Resources.Resources.minus
        Me.volumeminzer8.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer8.Name = "volumeminzer8"
        Me.volumeminzer8.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer8.TabIndex = 1202
        Me.volumeminzer8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.volumeminzer8, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'HideWebPgBrw8
        '
        Me.HideWebPgBrw8.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw8.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw8.Image = My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw8.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw8.Name = "HideWebPgBrw8"
        Me.HideWebPgBrw8.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw8.TabIndex = 1130
        Me.ToolTip2.SetToolTip(Me.HideWebPgBrw8, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw8.UseVisualStyleBackColor = False
        '
        'GotoWebPage8
        '
        Me.GotoWebPage8.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.GotoWebPage8.FlatAppearance.BorderSize = 0
        Me.GotoWebPage8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage8.Image = My.Resources.Resources.application_home
        Me.GotoWebPage8.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage8.Name = "GotoWebPage8"
        Me.GotoWebPage8.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage8.TabIndex = 1133
        Me.ToolTip2.SetToolTip(Me.GotoWebPage8, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage8.UseVisualStyleBackColor = False
        '
        'playerView8
        '
        Me.playerView8.BackColor = System.Drawing.Color.Transparent
        Me.playerView8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView8.FlatAppearance.BorderSize = 0
        Me.playerView8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView8.Image = My.Resources.Resources.lightbulb
        Me.playerView8.Location = New System.Drawing.Point(79, 48)
        Me.playerView8.Name = "playerView8"
        Me.playerView8.Size = New System.Drawing.Size(15, 15)
        Me.playerView8.TabIndex = 1129
        Me.ToolTip2.SetToolTip(Me.playerView8, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView8.UseVisualStyleBackColor = False
        '
        'ViewWebBrw8
        '
        Me.ViewWebBrw8.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw8.Enabled = False
        Me.ViewWebBrw8.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw8.Image = My.Resources.Resources.page_white_world
        Me.ViewWebBrw8.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw8.Name = "ViewWebBrw8"
        Me.ViewWebBrw8.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw8.TabIndex = 1131
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw8, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw8.UseVisualStyleBackColor = False
        '
        'SearchPicfiles8
        '
        Me.SearchPicfiles8.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles8.Cursor = System.Windows.Forms.Cursors.Default
        Me.SearchPicfiles8.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles8.Image = My.Resources.Resources.magnifier
        Me.SearchPicfiles8.Location = New System.Drawing.Point(25, 48)
        Me.SearchPicfiles8.Name = "SearchPicfiles8"
        Me.SearchPicfiles8.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles8.TabIndex = 1127
        Me.ToolTip2.SetToolTip(Me.SearchPicfiles8, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles8.UseVisualStyleBackColor = False
        '
        'webpage8zoom8
        '
        Me.webpage8zoom8.BackColor = System.Drawing.Color.Transparent
        Me.webpage8zoom8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage8zoom8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage8zoom8.FlatAppearance.BorderSize = 0
        Me.webpage8zoom8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage8zoom8.Image = My.Resources.Resources.magnifier_zoom_in
        Me.webpage8zoom8.Location = New System.Drawing.Point(195, 49)
        Me.webpage8zoom8.Name = "webpage8zoom8"
        Me.webpage8zoom8.Size = New System.Drawing.Size(15, 15)
        Me.webpage8zoom8.TabIndex = 1128
        Me.ToolTip2.SetToolTip(Me.webpage8zoom8, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage8zoom8.UseVisualStyleBackColor = False
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.Color.Black
        Me.TrackBar8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar8.Location = New System.Drawing.Point(87, 94)
        Me.TrackBar8.Maximum = 100
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar8.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar8.TabIndex = 1009
        Me.TrackBar8.Tag = ""
        Me.TrackBar8.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'SearchFiles8
        '
        Me.SearchFiles8.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles8.FlatAppearance.BorderSize = 0
        Me.SearchFiles8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchFiles8.Image = My.Resources.Resources.find
        Me.SearchFiles8.Location = New System.Drawing.Point(9, 48)
        Me.SearchFiles8.Name = "SearchFiles8"
        Me.SearchFiles8.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles8.TabIndex = 877
        Me.ToolTip2.SetToolTip(Me.SearchFiles8, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles8.UseVisualStyleBackColor = False
        '
        'playerhide8
        '
        Me.playerhide8.BackColor = System.Drawing.Color.Transparent
        Me.playerhide8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide8.FlatAppearance.BorderSize = 0
        Me.playerhide8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide8.Image = My.Resources.Resources.lightbulb_off
        Me.playerhide8.Location = New System.Drawing.Point(CType(MOUSEEVENTF_MIDDLEUP, Integer), 48)
        Me.playerhide8.Name = "playerhide8"
        Me.playerhide8.Size = New System.Drawing.Size(15, 15)
        Me.playerhide8.TabIndex = 875
        Me.ToolTip2.SetToolTip(Me.playerhide8, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide8.UseVisualStyleBackColor = False
        '
        'Groupdown8
        '
        Me.Groupdown8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown8.Image = My.Resources.Resources.application_put
        Me.Groupdown8.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown8.Name = "Groupdown8"
        Me.Groupdown8.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown8.TabIndex = 1243
        Me.Groupdown8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Groupdown8, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'songsearch8
        '
        Me.songsearch8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch8.Image = My.Resources.Resources.application_put
        Me.songsearch8.Location = New System.Drawing.Point(45, 48)
        Me.songsearch8.Name = "songsearch8"
        Me.songsearch8.Size = New System.Drawing.Size(16, 16)
        Me.songsearch8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch8.TabIndex = 1242
        Me.songsearch8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.songsearch8, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'plyerPCbox8
        '
        Me.plyerPCbox8.BackColor = System.Drawing.Color.Black
        Me.plyerPCbox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox8.Image = My.Resources.Resources.user_silhouette
        Me.plyerPCbox8.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox8.Name = "plyerPCbox8"
        Me.plyerPCbox8.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox8.TabIndex = 1225
        Me.plyerPCbox8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.plyerPCbox8, "Hide Player.")
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar8.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar8.MarqueeAnimationSpeed = 1000
        Me.ProgressBar8.Maximum = 1000000
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar8.Step = 1
        Me.ProgressBar8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar8.TabIndex = 1061
        Me.ToolTip2.SetToolTip(Me.ProgressBar8, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'InfoBox8
        '
        Me.InfoBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(MOUSEEVENTF_MIDDLEUP, Integer), CType(MOUSEEVENTF_MIDDLEUP, Integer))
        Me.InfoBox8.BackgroundImage = My.Resources.Resources.Ph7
        Me.InfoBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox8.ForeColor = System.Drawing.Color.White
        Me.InfoBox8.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox8.Name = "InfoBox8"
        Me.InfoBox8.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox8.TabIndex = 1596
        Me.InfoBox8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox8.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.InfoBox8, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corriente de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.InfoBox8.UseVisualStyleBackColor = False
        '
        'PlayStime8
        '
        Me.PlayStime8.AutoEllipsis = True
        Me.PlayStime8.AutoSize = True
        Me.PlayStime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime8.ForeColor = System.Drawing.Color.White
        Me.PlayStime8.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime8.Name = "PlayStime8"
        Me.PlayStime8.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime8.TabIndex = 1241
        Me.PlayStime8.Text = "S"
        Me.PlayStime8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime8, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la" &
                " selección en segundos.")
        '
        'fintimetxt8
        '
        Me.fintimetxt8.AutoEllipsis = True
        Me.fintimetxt8.AutoSize = True
        Me.fintimetxt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt8.ForeColor = System.Drawing.Color.White
        Me.fintimetxt8.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt8.Name = "fintimetxt8"
        Me.fintimetxt8.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt8.TabIndex = 1239
        Me.fintimetxt8.Text = "S"
        Me.fintimetxt8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt8, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Programado" &
                " en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'TCount8
        '
        Me.TCount8.AutoEllipsis = True
        Me.TCount8.AutoSize = True
        Me.TCount8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount8.ForeColor = System.Drawing.Color.White
        Me.TCount8.Location = New System.Drawing.Point(186, 175)
        Me.TCount8.Name = "TCount8"
        Me.TCount8.Size = New System.Drawing.Size(2, 13)
        Me.TCount8.TabIndex = 1243
        Me.TCount8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount8, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de s" &
                "elecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicQuick8
        '
        Me.PicQuick8.BackgroundImage = My.Resources.Resources.photo
        Me.PicQuick8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick8.Location = New System.Drawing.Point(11, 175)
        Me.PicQuick8.Name = "PicQuick8"
        Me.PicQuick8.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick8.TabIndex = 1596
        Me.PicQuick8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick8, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer C" &
                "lic para seleccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songinMin8
        '
        Me.songinMin8.AutoEllipsis = True
        Me.songinMin8.AutoSize = True
        Me.songinMin8.BackColor = System.Drawing.Color.Transparent
        Me.songinMin8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin8.ForeColor = System.Drawing.Color.White
        Me.songinMin8.Location = New System.Drawing.Point(36, 175)
        Me.songinMin8.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin8.Name = "songinMin8"
        Me.songinMin8.Size = New System.Drawing.Size(25, 13)
        Me.songinMin8.TabIndex = 1597
        Me.songinMin8.Text = "M.SS"
        Me.songinMin8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin8, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la" &
                " selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'songMinleft8
        '
        Me.songMinleft8.AutoEllipsis = True
        Me.songMinleft8.AutoSize = True
        Me.songMinleft8.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft8.ForeColor = System.Drawing.Color.White
        Me.songMinleft8.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft8.Name = "songMinleft8"
        Me.songMinleft8.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft8.TabIndex = 1598
        Me.songMinleft8.Text = "M.SS"
        Me.songMinleft8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft8, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo res" &
                "tante de la selección.")
        '
        'GroupUp8
        '
        Me.GroupUp8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp8.Image = My.Resources.Resources.application_get
        Me.GroupUp8.Location = New System.Drawing.Point(100, 154)
        Me.GroupUp8.Name = "GroupUp8"
        Me.GroupUp8.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp8.TabIndex = 1243
        Me.GroupUp8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupUp8, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DesignSoundPanel
        '
        Me.DesignSoundPanel.BackColor = System.Drawing.Color.Black
        Me.DesignSoundPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DesignSoundPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DesignSoundPanel.Controls.Add(Me.GroupBox37)
        Me.DesignSoundPanel.Controls.Add(Me.GroupBox36)
        Me.DesignSoundPanel.Controls.Add(Me.PlayAllGroupBox)
        Me.DesignSoundPanel.Controls.Add(Me.PlayOptGroupBox)
        Me.DesignSoundPanel.Controls.Add(Me.MuteGroupBox)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen8)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen7)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen6)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen5)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen4)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen3)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen2)
        Me.DesignSoundPanel.Controls.Add(Me.VideoScreen1)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound8)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound7)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound5)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound4)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound3)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound2)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound6)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat8)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat7)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat6)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat5)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat4)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat3)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat2)
        Me.DesignSoundPanel.Controls.Add(Me.PauseSound1)
        Me.DesignSoundPanel.Controls.Add(Me.RecSoundRepeat1)
        Me.DesignSoundPanel.Controls.Add(Me.CSPanelClosebtn)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty8)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty7)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty6)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty5)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty4)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty3)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty2)
        Me.DesignSoundPanel.Controls.Add(Me.SelQty1)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar8)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar7)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar6)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar5)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar4)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar3)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar2)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaTrackBar1)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd8)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd7)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd6)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd5)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd4)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd3)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd2)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaAdd1)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr8)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr7)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr6)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr5)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr4)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr3)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr2)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaSubtr1)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox8)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop8)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay8)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox7)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop7)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay7)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox6)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop6)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay6)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox5)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop5)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay5)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox4)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop4)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay4)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox3)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop3)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay3)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox2)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop2)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay2)
        Me.DesignSoundPanel.Controls.Add(Me.CreateListBox1)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaStop1)
        Me.DesignSoundPanel.Controls.Add(Me.SoundMediaPlay1)
        Me.DesignSoundPanel.Controls.Add(Me.Button37)
        Me.DesignSoundPanel.Controls.Add(Me.Label51)
        Me.DesignSoundPanel.Controls.Add(Me.Button52)
        Me.DesignSoundPanel.Controls.Add(Me.Button8)
        Me.DesignSoundPanel.Controls.Add(Me.PlayButton)
        Me.DesignSoundPanel.Controls.Add(Me.StopButton)
        Me.DesignSoundPanel.Controls.Add(Me.RecordButton)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar16)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar17)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar18)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar19)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar20)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar21)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar22)
        Me.DesignSoundPanel.Controls.Add(Me.ProgressBar23)
        Me.DesignSoundPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DesignSoundPanel.Location = New System.Drawing.Point(0, 25)
        Me.DesignSoundPanel.Name = "DesignSoundPanel"
        Me.DesignSoundPanel.Size = New System.Drawing.Size(0, 605)
        Me.DesignSoundPanel.TabIndex = 1500
        Me.ToolTip2.SetToolTip(Me.DesignSoundPanel, resources.GetString("DesignSoundPanel.ToolTip"))
        Me.DesignSoundPanel.Visible = False
        '
        'GroupBox37
        '
        Me.GroupBox37.BackgroundImage = CType(resources.GetObject("GroupBox37.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox37.Controls.Add(Me.SelectAllCheckBox)
        Me.GroupBox37.Location = New System.Drawing.Point(469, 552)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(182, 37)
        Me.GroupBox37.TabIndex = 1675
        Me.GroupBox37.TabStop = False
        '
        'SelectAllCheckBox
        '
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllCheckBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SelectAllCheckBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SelectAllCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelectAllCheckBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllCheckBox.ForeColor = System.Drawing.Color.SaddleBrown
        Me.SelectAllCheckBox.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(33, 13)
        Me.SelectAllCheckBox.Name = "SelectAllCheckBox"
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.SelectAllCheckBox.TabIndex = 1634
        Me.SelectAllCheckBox.Text = "Activate Play/Stop All"
        Me.ToolTip2.SetToolTip(Me.SelectAllCheckBox, "Activar el Poner en Marcha o detención" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de todos los Reproductores .")
        Me.SelectAllCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Black
        Me.GroupBox36.BackgroundImage = CType(resources.GetObject("GroupBox36.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox36.Controls.Add(Me.PlayInRndmMode)
        Me.GroupBox36.Location = New System.Drawing.Point(212, 552)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(182, 37)
        Me.GroupBox36.TabIndex = 1674
        Me.GroupBox36.TabStop = False
        '
        'PlayInRndmMode
        '
        Me.PlayInRndmMode.AutoSize = True
        Me.PlayInRndmMode.BackColor = System.Drawing.Color.Transparent
        Me.PlayInRndmMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayInRndmMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayInRndmMode.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayInRndmMode.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayInRndmMode.ForeColor = System.Drawing.Color.SaddleBrown
        Me.PlayInRndmMode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PlayInRndmMode.Location = New System.Drawing.Point(8, 13)
        Me.PlayInRndmMode.Name = "PlayInRndmMode"
        Me.PlayInRndmMode.Size = New System.Drawing.Size(173, 17)
        Me.PlayInRndmMode.TabIndex = 1671
        Me.PlayInRndmMode.Text = "Play Selections in Random Mode"
        Me.ToolTip2.SetToolTip(Me.PlayInRndmMode, "Activar Selecciones al Azar.")
        Me.PlayInRndmMode.UseVisualStyleBackColor = False
        '
        'PlayAllGroupBox
        '
        Me.PlayAllGroupBox.BackgroundImage = CType(resources.GetObject("PlayAllGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.PlayAllGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayAllGroupBox.Controls.Add(Me.StartAllCreatePlayers)
        Me.PlayAllGroupBox.Controls.Add(Me.StopAllCreatePlayers)
        Me.PlayAllGroupBox.Controls.Add(Me.ViewAll)
        Me.PlayAllGroupBox.Location = New System.Drawing.Point(674, 552)
        Me.PlayAllGroupBox.Name = "PlayAllGroupBox"
        Me.PlayAllGroupBox.Size = New System.Drawing.Size(182, 37)
        Me.PlayAllGroupBox.TabIndex = 1674
        Me.PlayAllGroupBox.TabStop = False
        '
        'StartAllCreatePlayers
        '
        Me.StartAllCreatePlayers.BackColor = System.Drawing.Color.Transparent
        Me.StartAllCreatePlayers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartAllCreatePlayers.Image = My.Resources.Resources.control_play
        Me.StartAllCreatePlayers.Location = New System.Drawing.Point(152, 11)
        Me.StartAllCreatePlayers.Name = "StartAllCreatePlayers"
        Me.StartAllCreatePlayers.Size = New System.Drawing.Size(20, 20)
        Me.StartAllCreatePlayers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartAllCreatePlayers.TabIndex = 1499
        Me.StartAllCreatePlayers.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StartAllCreatePlayers, "Start all the Players at the same time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pone" &
                "r en Marcha todos los Reproductores al mismo tiempo.")
        '
        'StopAllCreatePlayers
        '
        Me.StopAllCreatePlayers.BackColor = System.Drawing.Color.Transparent
        Me.StopAllCreatePlayers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopAllCreatePlayers.Image = My.Resources.Resources.control_stop
        Me.StopAllCreatePlayers.Location = New System.Drawing.Point(130, 11)
        Me.StopAllCreatePlayers.Name = "StopAllCreatePlayers"
        Me.StopAllCreatePlayers.Size = New System.Drawing.Size(20, 20)
        Me.StopAllCreatePlayers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopAllCreatePlayers.TabIndex = 1660
        Me.StopAllCreatePlayers.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StopAllCreatePlayers, "Stop all the Players at the same time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dete" &
                "ner todos los Reproductores al mismo tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ViewAll
        '
        Me.ViewAll.AutoSize = True
        Me.ViewAll.BackColor = System.Drawing.Color.Transparent
        Me.ViewAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ViewAll.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ViewAll.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.ViewAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAll.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAll.ForeColor = System.Drawing.Color.SaddleBrown
        Me.ViewAll.Location = New System.Drawing.Point(11, 12)
        Me.ViewAll.Name = "ViewAll"
        Me.ViewAll.Size = New System.Drawing.Size(94, 17)
        Me.ViewAll.TabIndex = 1670
        Me.ViewAll.Text = "View all Videos"
        Me.ToolTip2.SetToolTip(Me.ViewAll, "View all Videos on Pop Out Picture Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" &
                "er todos los Videos en las Pantallas de la fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewAll.UseVisualStyleBackColor = False
        '
        'PlayOptGroupBox
        '
        Me.PlayOptGroupBox.BackColor = System.Drawing.Color.Black
        Me.PlayOptGroupBox.BackgroundImage = CType(resources.GetObject("PlayOptGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.PlayOptGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayOptGroupBox.Controls.Add(Me.CreateAutoDJ)
        Me.PlayOptGroupBox.Location = New System.Drawing.Point(4, 552)
        Me.PlayOptGroupBox.Name = "PlayOptGroupBox"
        Me.PlayOptGroupBox.Size = New System.Drawing.Size(182, 37)
        Me.PlayOptGroupBox.TabIndex = 1673
        Me.PlayOptGroupBox.TabStop = False
        '
        'CreateAutoDJ
        '
        Me.CreateAutoDJ.AutoSize = True
        Me.CreateAutoDJ.BackColor = System.Drawing.Color.Transparent
        Me.CreateAutoDJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreateAutoDJ.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreateAutoDJ.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.CreateAutoDJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateAutoDJ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateAutoDJ.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CreateAutoDJ.Location = New System.Drawing.Point(46, 13)
        Me.CreateAutoDJ.Name = "CreateAutoDJ"
        Me.CreateAutoDJ.Size = New System.Drawing.Size(104, 17)
        Me.CreateAutoDJ.TabIndex = 1661
        Me.CreateAutoDJ.Text = "Play Continuously"
        Me.ToolTip2.SetToolTip(Me.CreateAutoDJ, "Play continuosly all Players sounds in sequence order." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repro" &
                "ducir continuamente todos los Sonidos de los Reproductores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencialmente.")
        Me.CreateAutoDJ.UseVisualStyleBackColor = False
        '
        'MuteGroupBox
        '
        Me.MuteGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.MuteGroupBox.BackgroundImage = My.Resources.Resources.Ph7
        Me.MuteGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer8)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer1)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer2)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer3)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer4)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer5)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer6)
        Me.MuteGroupBox.Controls.Add(Me.MutePlayer7)
        Me.MuteGroupBox.Location = New System.Drawing.Point(17, 43)
        Me.MuteGroupBox.Name = "MuteGroupBox"
        Me.MuteGroupBox.Size = New System.Drawing.Size(825, 35)
        Me.MuteGroupBox.TabIndex = 1672
        Me.MuteGroupBox.TabStop = False
        '
        'MutePlayer8
        '
        Me.MutePlayer8.AutoSize = True
        Me.MutePlayer8.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer8.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer8.Location = New System.Drawing.Point(726, 12)
        Me.MutePlayer8.Name = "MutePlayer8"
        Me.MutePlayer8.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer8.TabIndex = 1610
        Me.MutePlayer8.Text = "Mute Player 8"
        Me.ToolTip2.SetToolTip(Me.MutePlayer8, "Silenciar Reproductor 8.")
        Me.MutePlayer8.UseVisualStyleBackColor = False
        '
        'MutePlayer1
        '
        Me.MutePlayer1.AutoSize = True
        Me.MutePlayer1.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer1.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer1.Location = New System.Drawing.Point(11, 12)
        Me.MutePlayer1.Name = "MutePlayer1"
        Me.MutePlayer1.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer1.TabIndex = 1558
        Me.MutePlayer1.Text = "Mute Player 1"
        Me.ToolTip2.SetToolTip(Me.MutePlayer1, "Silenciar Reproductor 1.")
        Me.MutePlayer1.UseVisualStyleBackColor = False
        '
        'MutePlayer2
        '
        Me.MutePlayer2.AutoSize = True
        Me.MutePlayer2.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer2.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer2.Location = New System.Drawing.Point(113, 12)
        Me.MutePlayer2.Name = "MutePlayer2"
        Me.MutePlayer2.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer2.TabIndex = 1604
        Me.MutePlayer2.Text = "Mute Player 2"
        Me.ToolTip2.SetToolTip(Me.MutePlayer2, "Silenciar Reproductor 2.")
        Me.MutePlayer2.UseVisualStyleBackColor = False
        '
        'MutePlayer3
        '
        Me.MutePlayer3.AutoSize = True
        Me.MutePlayer3.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer3.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer3.Location = New System.Drawing.Point(216, 12)
        Me.MutePlayer3.Name = "MutePlayer3"
        Me.MutePlayer3.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer3.TabIndex = 1605
        Me.MutePlayer3.Text = "Mute Player 3"
        Me.ToolTip2.SetToolTip(Me.MutePlayer3, "Silenciar Reproductor 3.")
        Me.MutePlayer3.UseVisualStyleBackColor = False
        '
        'MutePlayer4
        '
        Me.MutePlayer4.AutoSize = True
        Me.MutePlayer4.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer4.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer4.Location = New System.Drawing.Point(317, 12)
        Me.MutePlayer4.Name = "MutePlayer4"
        Me.MutePlayer4.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer4.TabIndex = 1606
        Me.MutePlayer4.Text = "Mute Player 4"
        Me.ToolTip2.SetToolTip(Me.MutePlayer4, "Silenciar Reproductor 4.")
        Me.MutePlayer4.UseVisualStyleBackColor = False
        '
        'MutePlayer5
        '
        Me.MutePlayer5.AutoSize = True
        Me.MutePlayer5.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer5.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer5.Location = New System.Drawing.Point(419, 12)
        Me.MutePlayer5.Name = "MutePlayer5"
        Me.MutePlayer5.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer5.TabIndex = 1607
        Me.MutePlayer5.Text = "Mute Player 5"
        Me.ToolTip2.SetToolTip(Me.MutePlayer5, "Silenciar Reproductor 5.")
        Me.MutePlayer5.UseVisualStyleBackColor = False
        '
        'MutePlayer6
        '
        Me.MutePlayer6.AutoSize = True
        Me.MutePlayer6.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer6.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer6.Location = New System.Drawing.Point(521, 12)
        Me.MutePlayer6.Name = "MutePlayer6"
        Me.MutePlayer6.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer6.TabIndex = 1608
        Me.MutePlayer6.Text = "Mute Player 6"
        Me.ToolTip2.SetToolTip(Me.MutePlayer6, "Silenciar Reproductor 6.")
        Me.MutePlayer6.UseVisualStyleBackColor = False
        '
        'MutePlayer7
        '
        Me.MutePlayer7.AutoSize = True
        Me.MutePlayer7.BackColor = System.Drawing.Color.Transparent
        Me.MutePlayer7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MutePlayer7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MutePlayer7.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MutePlayer7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MutePlayer7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MutePlayer7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MutePlayer7.Location = New System.Drawing.Point(624, 12)
        Me.MutePlayer7.Name = "MutePlayer7"
        Me.MutePlayer7.Size = New System.Drawing.Size(88, 17)
        Me.MutePlayer7.TabIndex = 1609
        Me.MutePlayer7.Text = "Mute Player 7"
        Me.ToolTip2.SetToolTip(Me.MutePlayer7, "Silenciar Reproductor 7.")
        Me.MutePlayer7.UseVisualStyleBackColor = False
        '
        'VideoScreen8
        '
        Me.VideoScreen8.AutoSize = True
        Me.VideoScreen8.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen8.FlatAppearance.BorderSize = 0
        Me.VideoScreen8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen8.Location = New System.Drawing.Point(811, 498)
        Me.VideoScreen8.Name = "VideoScreen8"
        Me.VideoScreen8.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen8.TabIndex = 1669
        Me.VideoScreen8.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen8, "View Video on Pop Out Picture Frame 16." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver" &
                " el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 16.")
        Me.VideoScreen8.UseVisualStyleBackColor = False
        '
        'VideoScreen7
        '
        Me.VideoScreen7.AutoSize = True
        Me.VideoScreen7.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen7.FlatAppearance.BorderSize = 0
        Me.VideoScreen7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen7.Location = New System.Drawing.Point(811, 447)
        Me.VideoScreen7.Name = "VideoScreen7"
        Me.VideoScreen7.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen7.TabIndex = 1668
        Me.VideoScreen7.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen7, "View Video on Pop Out Picture Frame 15." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver" &
                " el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 15.")
        Me.VideoScreen7.UseVisualStyleBackColor = False
        '
        'VideoScreen6
        '
        Me.VideoScreen6.AutoSize = True
        Me.VideoScreen6.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen6.FlatAppearance.BorderSize = 0
        Me.VideoScreen6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen6.Location = New System.Drawing.Point(811, 395)
        Me.VideoScreen6.Name = "VideoScreen6"
        Me.VideoScreen6.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen6.TabIndex = 1667
        Me.VideoScreen6.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen6, "View Video on Pop Out Picture Frame 14." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver" &
                " el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 14.")
        Me.VideoScreen6.UseVisualStyleBackColor = False
        '
        'VideoScreen5
        '
        Me.VideoScreen5.AutoSize = True
        Me.VideoScreen5.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen5.FlatAppearance.BorderSize = 0
        Me.VideoScreen5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen5.Location = New System.Drawing.Point(811, 342)
        Me.VideoScreen5.Name = "VideoScreen5"
    End Sub
End Class
