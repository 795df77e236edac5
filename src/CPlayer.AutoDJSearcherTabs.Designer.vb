Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.SearchAndPlayMusic.Location = New System.Drawing.Point(48, 4)
        Me.SearchAndPlayMusic.Name = "SearchAndPlayMusic"
        Me.SearchAndPlayMusic.Size = New System.Drawing.Size(18, 17)
        Me.SearchAndPlayMusic.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.SearchAndPlayMusic, "Buscar selecciones de música.")
        Me.SearchAndPlayMusic.UseVisualStyleBackColor = True
        Me.SearchAndPlayMusic.Visible = False
        '
        'SearchAndPlayVideo
        '
        Me.SearchAndPlayVideo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchAndPlayVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchAndPlayVideo.FlatAppearance.BorderSize = 0
        Me.SearchAndPlayVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchAndPlayVideo.Image = My.Resources.Resources.bullet_add_1
        Me.SearchAndPlayVideo.Location = New System.Drawing.Point(48, 29)
        Me.SearchAndPlayVideo.Name = "SearchAndPlayVideo"
        Me.SearchAndPlayVideo.Size = New System.Drawing.Size(18, 17)
        Me.SearchAndPlayVideo.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.SearchAndPlayVideo, "Buscar selecciones de video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SearchAndPlayVideo.UseVisualStyleBackColor = True
        Me.SearchAndPlayVideo.Visible = False
        '
        'Label842
        '
        Me.Label842.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label842.AutoSize = True
        Me.Label842.Location = New System.Drawing.Point(470, 6)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(202, 13)
        Me.Label842.TabIndex = 2
        Me.Label842.Text = ":Enter the Players Number for this Search."
        '
        'Label849
        '
        Me.Label849.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label849.AutoSize = True
        Me.Label849.Location = New System.Drawing.Point(470, 31)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(202, 13)
        Me.Label849.TabIndex = 3
        Me.Label849.Text = ":Enter the Players Number for this Search."
        '
        'PlayerAutDJSel
        '
        Me.PlayerAutDJSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerAutDJSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerAutDJSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerAutDJSel.Location = New System.Drawing.Point(405, 4)
        Me.PlayerAutDJSel.MaxLength = 1
        Me.PlayerAutDJSel.Name = "PlayerAutDJSel"
        Me.PlayerAutDJSel.Size = New System.Drawing.Size(20, 20)
        Me.PlayerAutDJSel.TabIndex = 4
        Me.PlayerAutDJSel.Text = "1"
        Me.PlayerAutDJSel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerAutDJSel, "Entrar el Número del Reproductor.")
        '
        'PlayerAutDJSel2
        '
        Me.PlayerAutDJSel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerAutDJSel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerAutDJSel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerAutDJSel2.Location = New System.Drawing.Point(405, 29)
        Me.PlayerAutDJSel2.MaxLength = 1
        Me.PlayerAutDJSel2.Name = "PlayerAutDJSel2"
        Me.PlayerAutDJSel2.Size = New System.Drawing.Size(20, 20)
        Me.PlayerAutDJSel2.TabIndex = 6
        Me.PlayerAutDJSel2.Text = "1"
        Me.PlayerAutDJSel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerAutDJSel2, "Entrar el Número del Reproductor.")
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(171, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(134, 13)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Search for Music Selections"
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(172, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(133, 13)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "Search for Video Selections"
        '
        'Label1230
        '
        Me.Label1230.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1230.AutoSize = True
        Me.Label1230.Location = New System.Drawing.Point(164, 56)
        Me.Label1230.Name = "Label1230"
        Me.Label1230.Size = New System.Drawing.Size(148, 13)
        Me.Label1230.TabIndex = 12
        Me.Label1230.Text = "Search for all Music Selections"
        '
        'Label1231
        '
        Me.Label1231.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1231.AutoSize = True
        Me.Label1231.Location = New System.Drawing.Point(470, 56)
        Me.Label1231.Name = "Label1231"
        Me.Label1231.Size = New System.Drawing.Size(202, 13)
        Me.Label1231.TabIndex = 13
        Me.Label1231.Text = ":Enter the Players Number for this Search."
        '
        'PlayerAutDJSel3
        '
        Me.PlayerAutDJSel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerAutDJSel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerAutDJSel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerAutDJSel3.Location = New System.Drawing.Point(405, 54)
        Me.PlayerAutDJSel3.MaxLength = 1
        Me.PlayerAutDJSel3.Name = "PlayerAutDJSel3"
        Me.PlayerAutDJSel3.Size = New System.Drawing.Size(20, 20)
        Me.PlayerAutDJSel3.TabIndex = 15
        Me.PlayerAutDJSel3.Text = "1"
        Me.PlayerAutDJSel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerAutDJSel3, "Entrar el Número del Reproductor.")
        '
        'AutoDJactnsChk
        '
        Me.AutoDJactnsChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutoDJactnsChk.AutoSize = True
        Me.AutoDJactnsChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoDJactnsChk.Location = New System.Drawing.Point(18, 32)
        Me.AutoDJactnsChk.Name = "AutoDJactnsChk"
        Me.AutoDJactnsChk.Size = New System.Drawing.Size(105, 17)
        Me.AutoDJactnsChk.TabIndex = 1
        Me.AutoDJactnsChk.Text = "Activate Searcher"
        Me.ToolTip2.SetToolTip(Me.AutoDJactnsChk, "Activar Acciones Automáticas de Discoteca.")
        Me.AutoDJactnsChk.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Black
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel47)
        Me.TabPage16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(845, 85)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "Automatic DJ Timed Searcher"
        Me.ToolTip1.SetToolTip(Me.TabPage16, "Buscador Automático con Sincronización.")
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel47.ColumnCount = 14
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.86957!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.04348!))
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh8, 12, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh7, 11, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh6, 10, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh5, 9, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh4, 8, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh3, 7, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label612, 4, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh2, 6, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playPicCh1, 5, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk1, 5, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk2, 6, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk3, 7, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk4, 8, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk5, 9, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk6, 10, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk7, 11, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.playchk8, 12, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.AutmSearchDJChk, 0, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.AutmSrchTimeSync, 3, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label608, 3, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label609, 4, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label610, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label611, 2, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.AutoTimSearchPlay, 2, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label74, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.AutmSearchPicChk, 1, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.NumOfSearchs, 13, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label77, 13, 0)
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(6, 9)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 2
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(833, 66)
        Me.TableLayoutPanel47.TabIndex = 1534
        '
        'playPicCh8
        '
        Me.playPicCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh8.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh8.Image = My.Resources.Resources.user_silhouette
        Me.playPicCh8.Location = New System.Drawing.Point(744, 43)
        Me.playPicCh8.Name = "playPicCh8"
        Me.playPicCh8.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh8.TabIndex = 1454
        Me.playPicCh8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh8, "Click to Run on Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh7
        '
        Me.playPicCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh7.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh7.Image = My.Resources.Resources.user_business_boss
        Me.playPicCh7.Location = New System.Drawing.Point(699, 43)
        Me.playPicCh7.Name = "playPicCh7"
        Me.playPicCh7.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh7.TabIndex = 1453
        Me.playPicCh7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh7, "Click to Run on Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh6
        '
        Me.playPicCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh6.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh6.Image = My.Resources.Resources.user_thief_baldie
        Me.playPicCh6.Location = New System.Drawing.Point(654, 43)
        Me.playPicCh6.Name = "playPicCh6"
        Me.playPicCh6.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh6.TabIndex = 1452
        Me.playPicCh6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh6, "Click to Run on Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh5
        '
        Me.playPicCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh5.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh5.Image = My.Resources.Resources.user_thief
        Me.playPicCh5.Location = New System.Drawing.Point(609, 43)
        Me.playPicCh5.Name = "playPicCh5"
        Me.playPicCh5.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh5.TabIndex = 1451
        Me.playPicCh5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh5, "Click to Run on Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh4
        '
        Me.playPicCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh4.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh4.Image = My.Resources.Resources.user_black_female
        Me.playPicCh4.Location = New System.Drawing.Point(564, 43)
        Me.playPicCh4.Name = "playPicCh4"
        Me.playPicCh4.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh4.TabIndex = 1450
        Me.playPicCh4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh4, "Click to Run on Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh3
        '
        Me.playPicCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh3.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh3.Image = My.Resources.Resources.user_business
        Me.playPicCh3.Location = New System.Drawing.Point(519, 43)
        Me.playPicCh3.Name = "playPicCh3"
        Me.playPicCh3.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh3.TabIndex = 1449
        Me.playPicCh3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh3, "Click to Run on Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label612
        '
        Me.Label612.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label612.AutoSize = True
        Me.Label612.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label612.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label612.Location = New System.Drawing.Point(334, 11)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(76, 13)
        Me.Label612.TabIndex = 1532
        Me.Label612.Text = "Select Players:"
        '
        'playPicCh2
        '
        Me.playPicCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh2.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh2.Image = My.Resources.Resources.user_female
        Me.playPicCh2.Location = New System.Drawing.Point(474, 43)
        Me.playPicCh2.Name = "playPicCh2"
        Me.playPicCh2.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh2.TabIndex = 1448
        Me.playPicCh2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh2, "Click to Run on Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playPicCh1
        '
        Me.playPicCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playPicCh1.BackColor = System.Drawing.Color.Transparent
        Me.playPicCh1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playPicCh1.Image = My.Resources.Resources.user
        Me.playPicCh1.Location = New System.Drawing.Point(429, 43)
        Me.playPicCh1.Name = "playPicCh1"
        Me.playPicCh1.Size = New System.Drawing.Size(13, 15)
        Me.playPicCh1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPicCh1.TabIndex = 1223
        Me.playPicCh1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playPicCh1, "Click to Run on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Reproductor 1.")
        '
        'playchk1
        '
        Me.playchk1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk1.AutoSize = True
        Me.playchk1.Checked = True
        Me.playchk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.playchk1.Enabled = False
        Me.playchk1.FlatAppearance.BorderSize = 0
        Me.playchk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk1.ForeColor = System.Drawing.Color.White
        Me.playchk1.Location = New System.Drawing.Point(430, 12)
        Me.playchk1.Name = "playchk1"
        Me.playchk1.Size = New System.Drawing.Size(12, 11)
        Me.playchk1.TabIndex = 1540
        Me.ToolTip2.SetToolTip(Me.playchk1, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 1.")
        Me.playchk1.UseVisualStyleBackColor = True
        '
        'playchk2
        '
        Me.playchk2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk2.AutoSize = True
        Me.playchk2.Enabled = False
        Me.playchk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk2.ForeColor = System.Drawing.Color.White
        Me.playchk2.Location = New System.Drawing.Point(475, 12)
        Me.playchk2.Name = "playchk2"
        Me.playchk2.Size = New System.Drawing.Size(12, 11)
        Me.playchk2.TabIndex = 1541
        Me.ToolTip2.SetToolTip(Me.playchk2, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 2.")
        Me.playchk2.UseVisualStyleBackColor = True
        '
        'playchk3
        '
        Me.playchk3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk3.AutoSize = True
        Me.playchk3.Enabled = False
        Me.playchk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk3.ForeColor = System.Drawing.Color.White
        Me.playchk3.Location = New System.Drawing.Point(520, 12)
        Me.playchk3.Name = "playchk3"
        Me.playchk3.Size = New System.Drawing.Size(12, 11)
        Me.playchk3.TabIndex = 1542
        Me.ToolTip2.SetToolTip(Me.playchk3, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 3.")
        Me.playchk3.UseVisualStyleBackColor = True
        '
        'playchk4
        '
        Me.playchk4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk4.AutoSize = True
        Me.playchk4.Enabled = False
        Me.playchk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk4.ForeColor = System.Drawing.Color.White
        Me.playchk4.Location = New System.Drawing.Point(565, 12)
        Me.playchk4.Name = "playchk4"
        Me.playchk4.Size = New System.Drawing.Size(12, 11)
        Me.playchk4.TabIndex = 1543
        Me.ToolTip2.SetToolTip(Me.playchk4, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 4.")
        Me.playchk4.UseVisualStyleBackColor = True
        '
        'playchk5
        '
        Me.playchk5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk5.AutoSize = True
        Me.playchk5.Enabled = False
        Me.playchk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk5.ForeColor = System.Drawing.Color.White
        Me.playchk5.Location = New System.Drawing.Point(610, 12)
        Me.playchk5.Name = "playchk5"
        Me.playchk5.Size = New System.Drawing.Size(12, 11)
        Me.playchk5.TabIndex = 1544
        Me.ToolTip2.SetToolTip(Me.playchk5, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 5.")
        Me.playchk5.UseVisualStyleBackColor = True
        '
        'playchk6
        '
        Me.playchk6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk6.AutoSize = True
        Me.playchk6.Enabled = False
        Me.playchk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk6.ForeColor = System.Drawing.Color.White
        Me.playchk6.Location = New System.Drawing.Point(655, 12)
        Me.playchk6.Name = "playchk6"
        Me.playchk6.Size = New System.Drawing.Size(12, 11)
        Me.playchk6.TabIndex = 1545
        Me.ToolTip2.SetToolTip(Me.playchk6, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 6.")
        Me.playchk6.UseVisualStyleBackColor = True
        '
        'playchk7
        '
        Me.playchk7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk7.AutoSize = True
        Me.playchk7.Enabled = False
        Me.playchk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk7.ForeColor = System.Drawing.Color.White
        Me.playchk7.Location = New System.Drawing.Point(700, 12)
        Me.playchk7.Name = "playchk7"
        Me.playchk7.Size = New System.Drawing.Size(12, 11)
        Me.playchk7.TabIndex = 1546
        Me.ToolTip2.SetToolTip(Me.playchk7, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 7.")
        Me.playchk7.UseVisualStyleBackColor = True
        '
        'playchk8
        '
        Me.playchk8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playchk8.AutoSize = True
        Me.playchk8.Enabled = False
        Me.playchk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playchk8.ForeColor = System.Drawing.Color.White
        Me.playchk8.Location = New System.Drawing.Point(745, 12)
        Me.playchk8.Name = "playchk8"
        Me.playchk8.Size = New System.Drawing.Size(12, 11)
        Me.playchk8.TabIndex = 1547
        Me.ToolTip2.SetToolTip(Me.playchk8, "Seleccione Aquí Para Escoger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 8.")
        Me.playchk8.UseVisualStyleBackColor = True
        '
        'AutmSearchDJChk
        '
        Me.AutmSearchDJChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutmSearchDJChk.AutoSize = True
        Me.AutmSearchDJChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutmSearchDJChk.ForeColor = System.Drawing.Color.White
        Me.AutmSearchDJChk.Location = New System.Drawing.Point(24, 42)
        Me.AutmSearchDJChk.Name = "AutmSearchDJChk"
        Me.AutmSearchDJChk.Size = New System.Drawing.Size(61, 17)
        Me.AutmSearchDJChk.TabIndex = 1548
        Me.AutmSearchDJChk.Text = "Activate"
        Me.ToolTip2.SetToolTip(Me.AutmSearchDJChk, "Activate Selections Search.  Search will be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conducted on your desktop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Búsqueda de Selecciones de Sonidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La búsqueda se hará en el Escritorio de su" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computador.")
        Me.AutmSearchDJChk.UseVisualStyleBackColor = True
        '
        'AutmSrchTimeSync
        '
        Me.AutmSrchTimeSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutmSrchTimeSync.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutmSrchTimeSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutmSrchTimeSync.Location = New System.Drawing.Point(283, 40)
        Me.AutmSrchTimeSync.MaxLength = 5
        Me.AutmSrchTimeSync.Name = "AutmSrchTimeSync"
        Me.AutmSrchTimeSync.Size = New System.Drawing.Size(44, 20)
        Me.AutmSrchTimeSync.TabIndex = 1549
        Me.AutmSrchTimeSync.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.AutmSrchTimeSync, "Entrar el Tiempo De Sequencia.")
        '
        'Label608
        '
        Me.Label608.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label608.AutoSize = True
        Me.Label608.ForeColor = System.Drawing.Color.White
        Me.Label608.Location = New System.Drawing.Point(286, 11)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(38, 13)
        Me.Label608.TabIndex = 1550
        Me.Label608.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label609
        '
        Me.Label609.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label609.AutoSize = True
        Me.Label609.ForeColor = System.Drawing.Color.White
        Me.Label609.Location = New System.Drawing.Point(334, 44)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(72, 13)
        Me.Label609.TabIndex = 1551
        Me.Label609.Text = "Instantly Run:"
        '
        'Label610
        '
        Me.Label610.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label610.AutoSize = True
        Me.Label610.ForeColor = System.Drawing.Color.White
        Me.Label610.Location = New System.Drawing.Point(4, 11)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(101, 13)
        Me.Label610.TabIndex = 1552
        Me.Label610.Text = "Timed Sound Search"
        '
        'Label611
        '
        Me.Label611.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label611.AutoSize = True
        Me.Label611.ForeColor = System.Drawing.Color.White
        Me.Label611.Location = New System.Drawing.Point(225, 11)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(51, 13)
        Me.Label611.TabIndex = 1553
        Me.Label611.Text = "Auto Play"
        '
        'AutoTimSearchPlay
        '
        Me.AutoTimSearchPlay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoTimSearchPlay.AutoSize = True
        Me.AutoTimSearchPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoTimSearchPlay.ForeColor = System.Drawing.Color.White
        Me.AutoTimSearchPlay.Location = New System.Drawing.Point(228, 42)
        Me.AutoTimSearchPlay.Name = "AutoTimSearchPlay"
        Me.AutoTimSearchPlay.Size = New System.Drawing.Size(45, 17)
        Me.AutoTimSearchPlay.TabIndex = 1554
        Me.AutoTimSearchPlay.Text = "Auto"
        Me.ToolTip2.SetToolTip(Me.AutoTimSearchPlay, "Poner en marcha automáticamente.")
        Me.AutoTimSearchPlay.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(112, 11)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(106, 13)
        Me.Label74.TabIndex = 1555
        Me.Label74.Text = "Timed Picture Search"
        '
        'AutmSearchPicChk
        '
        Me.AutmSearchPicChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutmSearchPicChk.AutoSize = True
        Me.AutmSearchPicChk.FlatAppearance.BorderSize = 0
        Me.AutmSearchPicChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutmSearchPicChk.ForeColor = System.Drawing.Color.White
        Me.AutmSearchPicChk.Location = New System.Drawing.Point(134, 42)
        Me.AutmSearchPicChk.Name = "AutmSearchPicChk"
        Me.AutmSearchPicChk.Size = New System.Drawing.Size(61, 17)
        Me.AutmSearchPicChk.TabIndex = 1556
        Me.AutmSearchPicChk.Text = "Activate"
        Me.ToolTip2.SetToolTip(Me.AutmSearchPicChk, resources.GetString("AutmSearchPicChk.ToolTip"))
        Me.AutmSearchPicChk.UseVisualStyleBackColor = True
        '
        'NumOfSearchs
        '
        Me.NumOfSearchs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumOfSearchs.AutoSize = True
        Me.NumOfSearchs.BackColor = System.Drawing.Color.Black
        Me.NumOfSearchs.ForeColor = System.Drawing.Color.White
        Me.NumOfSearchs.Location = New System.Drawing.Point(796, 44)
        Me.NumOfSearchs.Name = "NumOfSearchs"
        Me.NumOfSearchs.Size = New System.Drawing.Size(13, 13)
        Me.NumOfSearchs.TabIndex = 1557
        Me.NumOfSearchs.Text = "0"
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(778, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(50, 26)
        Me.Label77.TabIndex = 1558
        Me.Label77.Text = "Searches" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Made"
        '
        'GlobalFClosebtn
        '
        Me.GlobalFClosebtn.BackColor = System.Drawing.Color.Transparent
        Me.GlobalFClosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GlobalFClosebtn.Image = My.Resources.Resources.power_off
        Me.GlobalFClosebtn.Location = New System.Drawing.Point(425, 579)
        Me.GlobalFClosebtn.Name = "GlobalFClosebtn"
        Me.GlobalFClosebtn.Size = New System.Drawing.Size(16, 16)
        Me.GlobalFClosebtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GlobalFClosebtn.TabIndex = 1582
        Me.GlobalFClosebtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GlobalFClosebtn, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Maroon
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.Location = New System.Drawing.Point(-1, 573)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(868, 1)
        Me.Button34.TabIndex = 1257
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.Maroon
        Me.Button124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button124.Location = New System.Drawing.Point(0, 211)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(868, 1)
        Me.Button124.TabIndex = 1243
        Me.Button124.UseVisualStyleBackColor = False
        '
        'CodePlay1
        '
        Me.CodePlay1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CodePlay1.AutoSize = True
        Me.CodePlay1.BackColor = System.Drawing.Color.Transparent
        Me.CodePlay1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodePlay1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodePlay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodePlay1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodePlay1.Location = New System.Drawing.Point(1090, 165)
        Me.CodePlay1.Name = "CodePlay1"
        Me.CodePlay1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodePlay1.Size = New System.Drawing.Size(25, 13)
        Me.CodePlay1.TabIndex = 1879
        Me.CodePlay1.Text = "1"
        Me.CodePlay1.UseVisualStyleBackColor = False
        Me.CodePlay1.Visible = False
        '
        'CodeNext3
        '
        Me.CodeNext3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CodeNext3.AutoSize = True
        Me.CodeNext3.BackColor = System.Drawing.Color.Transparent
        Me.CodeNext3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeNext3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeNext3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeNext3.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeNext3.Location = New System.Drawing.Point(1088, 191)
        Me.CodeNext3.Name = "CodeNext3"
        Me.CodeNext3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeNext3.Size = New System.Drawing.Size(25, 13)
        Me.CodeNext3.TabIndex = 1880
        Me.CodeNext3.Text = "3"
        Me.CodeNext3.UseVisualStyleBackColor = False
        Me.CodeNext3.Visible = False
        '
        'CodeStop2
        '
        Me.CodeStop2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CodeStop2.AutoSize = True
        Me.CodeStop2.BackColor = System.Drawing.Color.Transparent
        Me.CodeStop2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeStop2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeStop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeStop2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeStop2.Location = New System.Drawing.Point(1121, 167)
        Me.CodeStop2.Name = "CodeStop2"
        Me.CodeStop2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeStop2.Size = New System.Drawing.Size(25, 13)
        Me.CodeStop2.TabIndex = 1879
        Me.CodeStop2.Text = "2"
        Me.CodeStop2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeStop2.UseVisualStyleBackColor = False
        Me.CodeStop2.Visible = False
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage35)
        Me.TabControl4.Controls.Add(Me.TabPage24)
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage5)
        Me.TabControl4.Controls.Add(Me.TabPage6)
        Me.TabControl4.Controls.Add(Me.TabPage3)
        Me.TabControl4.Controls.Add(Me.TabPage4)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage32)
        Me.TabControl4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl4.Location = New System.Drawing.Point(7, 364)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(853, 189)
        Me.TabControl4.TabIndex = 1653
        Me.ToolTip1.SetToolTip(Me.TabControl4, "Configuraciones Generales III.")
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.Black
        Me.TabPage35.Controls.Add(Me.GroupBox88)
        Me.TabPage35.Controls.Add(Me.GroupBox35)
        Me.TabPage35.ForeColor = System.Drawing.Color.White
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(845, 163)
        Me.TabPage35.TabIndex = 8
        Me.TabPage35.Text = "Main Background Pictures / Movement Options"
        Me.ToolTip1.SetToolTip(Me.TabPage35, "Fotografías Principales de Trasfondo y  sus Movimientos")
        '
        'GroupBox88
        '
        Me.GroupBox88.Controls.Add(Me.Label65)
        Me.GroupBox88.Controls.Add(Me.PicViewEduSize)
        Me.GroupBox88.Controls.Add(Me.EducChk)
        Me.GroupBox88.Controls.Add(Me.ViewHideMainPic)
        Me.GroupBox88.Controls.Add(Me.Label64)
        Me.GroupBox88.Controls.Add(Me.ExternalPicSync)
        Me.GroupBox88.Controls.Add(Me.ScreenPictureCall)
        Me.GroupBox88.Controls.Add(Me.ExtrnalPicTiming)
        Me.GroupBox88.Controls.Add(Me.desktopSelChk)
        Me.GroupBox88.ForeColor = System.Drawing.Color.White
        Me.GroupBox88.Location = New System.Drawing.Point(4, 103)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Size = New System.Drawing.Size(837, 51)
        Me.GroupBox88.TabIndex = 1675
        Me.GroupBox88.TabStop = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(775, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 13)
        Me.Label65.TabIndex = 1657
        Me.Label65.Text = "Start View"
        '
        'PicViewEduSize
        '
        Me.PicViewEduSize.BackColor = System.Drawing.Color.Transparent
        Me.PicViewEduSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicViewEduSize.Image = My.Resources.Resources.user
        Me.PicViewEduSize.Location = New System.Drawing.Point(756, 21)
        Me.PicViewEduSize.Name = "PicViewEduSize"
        Me.PicViewEduSize.Size = New System.Drawing.Size(16, 16)
        Me.PicViewEduSize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicViewEduSize.TabIndex = 1656
        Me.PicViewEduSize.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicViewEduSize, "Ir al Primer Cuadro de las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fotografías del Frente.")
        '
        'EducChk
        '
        Me.EducChk.AutoSize = True
        Me.EducChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EducChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EducChk.Location = New System.Drawing.Point(665, 14)
        Me.EducChk.Name = "EducChk"
        Me.EducChk.Size = New System.Drawing.Size(78, 30)
        Me.EducChk.TabIndex = 1655
        Me.EducChk.Text = "Educational" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Style View"
        Me.ToolTip2.SetToolTip(Me.EducChk, "Extender a formato de uso educativo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activa los 8 Reproductores, Listados de selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Visualizadores.")
        Me.EducChk.UseVisualStyleBackColor = True
        '
        'ViewHideMainPic
        '
        Me.ViewHideMainPic.AutoSize = True
        Me.ViewHideMainPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHideMainPic.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHideMainPic.Location = New System.Drawing.Point(9, 14)
        Me.ViewHideMainPic.Name = "ViewHideMainPic"
        Me.ViewHideMainPic.Size = New System.Drawing.Size(178, 30)
        Me.ViewHideMainPic.TabIndex = 1654
        Me.ViewHideMainPic.Text = "Switch between the Main Player/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Background Picture View"
        Me.ToolTip2.SetToolTip(Me.ViewHideMainPic, "Switch between the Main Player/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Background Picture View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Intercambiar entre la Fotografía Principal " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Trasfondo o del Reproductor Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewHideMainPic.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(559, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(98, 26)
        Me.Label64.TabIndex = 1653
        Me.Label64.Text = "View the Picture" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selector in Seconds"
        '
        'ExternalPicSync
        '
        Me.ExternalPicSync.AutoSize = True
        Me.ExternalPicSync.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternalPicSync.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalPicSync.Location = New System.Drawing.Point(386, 14)
        Me.ExternalPicSync.Name = "ExternalPicSync"
        Me.ExternalPicSync.Size = New System.Drawing.Size(130, 30)
        Me.ExternalPicSync.TabIndex = 1652
        Me.ExternalPicSync.Text = "Load External Screen's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Picture Selector Add-in"
        Me.ToolTip2.SetToolTip(Me.ExternalPicSync, "Load the External Picture Add-in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar la fotografía Añadida de la Pantalla Externa.")
        Me.ExternalPicSync.UseVisualStyleBackColor = True
        '
        'ScreenPictureCall
        '
        Me.ScreenPictureCall.AutoSize = True
        Me.ScreenPictureCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenPictureCall.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenPictureCall.Location = New System.Drawing.Point(213, 14)
        Me.ScreenPictureCall.Name = "ScreenPictureCall"
        Me.ScreenPictureCall.Size = New System.Drawing.Size(160, 30)
        Me.ScreenPictureCall.TabIndex = 23
        Me.ScreenPictureCall.Text = "Sync the Background Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the External Screen"
        Me.ToolTip2.SetToolTip(Me.ScreenPictureCall, "Sync the Background Picture" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the External Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sincronizar la Fotografía del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trasfondo a la Pantalla Externa.")
        Me.ScreenPictureCall.UseVisualStyleBackColor = True
        '
        'ExtrnalPicTiming
        '
        Me.ExtrnalPicTiming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtrnalPicTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtrnalPicTiming.Location = New System.Drawing.Point(525, 18)
        Me.ExtrnalPicTiming.MaxLength = 4
        Me.ExtrnalPicTiming.Name = "ExtrnalPicTiming"
        Me.ExtrnalPicTiming.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtrnalPicTiming.Size = New System.Drawing.Size(32, 21)
        Me.ExtrnalPicTiming.TabIndex = 89
        Me.ExtrnalPicTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ExtrnalPicTiming, "Entrar el tiempo de sequencia.")
        '
        'desktopSelChk
        '
        Me.desktopSelChk.AutoSize = True
        Me.desktopSelChk.Enabled = False
        Me.desktopSelChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.desktopSelChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desktopSelChk.Location = New System.Drawing.Point(535, 24)
        Me.desktopSelChk.Name = "desktopSelChk"
        Me.desktopSelChk.Size = New System.Drawing.Size(12, 11)
        Me.desktopSelChk.TabIndex = 1651
        Me.ToolTip2.SetToolTip(Me.desktopSelChk, "Activate Desktop Picture" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Background Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Cambio en la Foto del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trasfondo del Computador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.desktopSelChk.UseVisualStyleBackColor = True
        Me.desktopSelChk.Visible = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label1282)
        Me.GroupBox35.Controls.Add(Me.BackGPictureListbox)
        Me.GroupBox35.Controls.Add(Me.BackGOptionsView)
        Me.GroupBox35.Controls.Add(Me.BackGNormalize)
        Me.GroupBox35.Controls.Add(Me.Label1275)
        Me.GroupBox35.Controls.Add(Me.Label1234)
        Me.GroupBox35.Controls.Add(Me.backGStat)
        Me.GroupBox35.Controls.Add(Me.RemoveAllBackGPics)
        Me.GroupBox35.Controls.Add(Me.Label33)
        Me.GroupBox35.Controls.Add(Me.LoadMainSvedPic)
        Me.GroupBox35.Controls.Add(Me.Label63)
        Me.GroupBox35.Controls.Add(Me.Label30)
        Me.GroupBox35.Controls.Add(Me.MainPicRandomChk)
        Me.GroupBox35.Controls.Add(Me.MainPicTextBox)
        Me.GroupBox35.Controls.Add(Me.MainPicSaveBtn)
        Me.GroupBox35.Controls.Add(Me.MainPicTimmingSel)
        Me.GroupBox35.Controls.Add(Me.MainPicSubtr)
        Me.GroupBox35.Controls.Add(Me.MainPicTimmingTxt)
        Me.GroupBox35.Controls.Add(Me.MainPicListFont)
        Me.GroupBox35.Controls.Add(Me.MainPicAdd)
        Me.GroupBox35.Controls.Add(Me.Label801)
        Me.GroupBox35.Controls.Add(Me.BAckGMainPicLbQty)
        Me.GroupBox35.Controls.Add(Me.Label875)
        Me.GroupBox35.Controls.Add(Me.Label1126)
        Me.GroupBox35.Controls.Add(Me.Label1127)
        Me.GroupBox35.Controls.Add(Me.Label1128)
        Me.GroupBox35.Controls.Add(Me.Label1130)
        Me.GroupBox35.Controls.Add(Me.ResetSavedPic)
        Me.GroupBox35.Controls.Add(Me.Label1060)
        Me.GroupBox35.Controls.Add(Me.Label1280)
        Me.GroupBox35.Controls.Add(Me.SelectionLink)
        Me.GroupBox35.Controls.Add(Me.RunSelectedLink)
        Me.GroupBox35.Controls.Add(Me.Label1281)
        Me.GroupBox35.Controls.Add(Me.HidePlist)
        Me.GroupBox35.Controls.Add(Me.Label1283)
        Me.GroupBox35.Controls.Add(Me.HideTheList)
        Me.GroupBox35.Controls.Add(Me.ViewTheList)
        Me.GroupBox35.Controls.Add(Me.ResetSelLink)
        Me.GroupBox35.Controls.Add(Me.SaveSelLink)
        Me.GroupBox35.Controls.Add(Me.Label1285)
        Me.GroupBox35.ForeColor = System.Drawing.Color.White
        Me.GroupBox35.Location = New System.Drawing.Point(4, -2)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(837, 104)
        Me.GroupBox35.TabIndex = 1667
        Me.GroupBox35.TabStop = False
        '
        'Label1282
        '
        Me.Label1282.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1282.AutoSize = True
        Me.Label1282.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1282.Location = New System.Drawing.Point(402, 40)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(0, 13)
        Me.Label1282.TabIndex = 1670
        '
        'BackGPictureListbox
        '
        Me.BackGPictureListbox.AllowDrop = True
        Me.BackGPictureListbox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BackGPictureListbox.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BackGPictureListbox.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackGPictureListbox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackGPictureListbox.FormattingEnabled = True
        Me.BackGPictureListbox.Location = New System.Drawing.Point(123, 16)
        Me.BackGPictureListbox.Name = "BackGPictureListbox"
        Me.BackGPictureListbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackGPictureListbox.Size = New System.Drawing.Size(67, 82)
        Me.BackGPictureListbox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BackGPictureListbox, "Enter Background Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Trasfondo.")
        '
        'BackGOptionsView
        '
        Me.BackGOptionsView.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BackGOptionsView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackGOptionsView.FlatAppearance.BorderSize = 0
        Me.BackGOptionsView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackGOptionsView.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackGOptionsView.Image = My.Resources.Resources.arrow_left
        Me.BackGOptionsView.Location = New System.Drawing.Point(803, 47)
        Me.BackGOptionsView.Name = "BackGOptionsView"
        Me.BackGOptionsView.Size = New System.Drawing.Size(18, 18)
        Me.BackGOptionsView.TabIndex = 1665
        Me.ToolTip1.SetToolTip(Me.BackGOptionsView, "View Background Picture Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones para las fotografías del Trasfondo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BackGOptionsView.UseVisualStyleBackColor = True
        '
        'BackGNormalize
        '
        Me.BackGNormalize.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BackGNormalize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackGNormalize.FlatAppearance.BorderSize = 0
        Me.BackGNormalize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackGNormalize.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackGNormalize.Image = My.Resources.Resources.arrow_right
        Me.BackGNormalize.Location = New System.Drawing.Point(803, 46)
        Me.BackGNormalize.Name = "BackGNormalize"
        Me.BackGNormalize.Size = New System.Drawing.Size(18, 18)
        Me.BackGNormalize.TabIndex = 1664
        Me.ToolTip1.SetToolTip(Me.BackGNormalize, "Hide Background Picture Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones para las fotografías del Trasfondo.")
        Me.BackGNormalize.UseVisualStyleBackColor = True
        Me.BackGNormalize.Visible = False
        '
        'Label1275
        '
        Me.Label1275.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1275.AutoSize = True
        Me.Label1275.ForeColor = System.Drawing.Color.White
    End Sub
End Class
