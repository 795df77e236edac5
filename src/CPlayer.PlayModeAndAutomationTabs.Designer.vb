Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.VideosColBordOn, "Ver el Cuadro Externo del Reseteador del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Colage III." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VideosColBordOn
        '
        Me.VideosColBordOn.UseVisualStyleBackColor = True
        '
        'VideosColBordOff
        '
        Me.VideosColBordOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideosColBordOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideosColBordOff.FlatAppearance.BorderSize = 0
        Me.VideosColBordOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosColBordOff.Image = My.Resources.Resources.power_off
        Me.VideosColBordOff.Location = New System.Drawing.Point(560, 8)
        Me.VideosColBordOff.Name = "VideosColBordOff"
        Me.VideosColBordOff.Size = New System.Drawing.Size(18, 18)
        Me.VideosColBordOff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.VideosColBordOff, "Ocultar el Cuadro Externo del Reseteador" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Colage III." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideosColBordOff.UseVisualStyleBackColor = True
        '
        'Label1239
        '
        Me.Label1239.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1239.AutoSize = True
        Me.Label1239.ForeColor = System.Drawing.Color.White
        Me.Label1239.Location = New System.Drawing.Point(632, 10)
        Me.Label1239.Name = "Label1239"
        Me.Label1239.Size = New System.Drawing.Size(93, 13)
        Me.Label1239.TabIndex = 1925
        Me.Label1239.Text = "Normal / Minimize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'VideosColMax
        '
        Me.VideosColMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideosColMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideosColMax.FlatAppearance.BorderSize = 0
        Me.VideosColMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosColMax.Image = My.Resources.Resources.add
        Me.VideosColMax.Location = New System.Drawing.Point(770, 8)
        Me.VideosColMax.Name = "VideosColMax"
        Me.VideosColMax.Size = New System.Drawing.Size(18, 18)
        Me.VideosColMax.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.VideosColMax, "Poner en estado normal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reseteador del Colage III." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideosColMax.UseVisualStyleBackColor = True
        '
        'VideosColMin
        '
        Me.VideosColMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideosColMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideosColMin.FlatAppearance.BorderSize = 0
        Me.VideosColMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosColMin.Image = My.Resources.Resources.minus
        Me.VideosColMin.Location = New System.Drawing.Point(808, 8)
        Me.VideosColMin.Name = "VideosColMin"
        Me.VideosColMin.Size = New System.Drawing.Size(18, 18)
        Me.VideosColMin.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.VideosColMin, "Minimizar el Reseteador" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Colage III." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideosColMin.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel24)
        Me.TabPage8.ForeColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(845, 85)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Play Mode"
        Me.ToolTip1.SetToolTip(Me.TabPage8, "Operación del Reproductor.")
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel24.ColumnCount = 7
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.98536!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.804878!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.18537!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.49268!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.21463!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.21463!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.102439!))
        Me.TableLayoutPanel24.Controls.Add(Me.PlayingResetBtn, 6, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.FadeOutInScnds, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.UserInputSeconds, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.AutomaticDJ, 4, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.randomplayers, 3, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.randomItems, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label296, 5, 0)
        Me.TableLayoutPanel24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(3, 12)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(837, 59)
        Me.TableLayoutPanel24.TabIndex = 1
        '
        'PlayingResetBtn
        '
        Me.PlayingResetBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayingResetBtn.BackColor = System.Drawing.Color.Black
        Me.PlayingResetBtn.BackgroundImage = My.Resources.Resources.hand_point
        Me.PlayingResetBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayingResetBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayingResetBtn.Location = New System.Drawing.Point(815, 22)
        Me.PlayingResetBtn.Name = "PlayingResetBtn"
        Me.PlayingResetBtn.Size = New System.Drawing.Size(13, 15)
        Me.PlayingResetBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PlayingResetBtn.TabIndex = 1261
        Me.PlayingResetBtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayingResetBtn, "Resetear Todos.")
        '
        'FadeOutInScnds
        '
        Me.FadeOutInScnds.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FadeOutInScnds.AutoSize = True
        Me.FadeOutInScnds.BackColor = System.Drawing.Color.Black
        Me.FadeOutInScnds.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FadeOutInScnds.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FadeOutInScnds.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FadeOutInScnds.ForeColor = System.Drawing.Color.White
        Me.FadeOutInScnds.Location = New System.Drawing.Point(21, 21)
        Me.FadeOutInScnds.Name = "FadeOutInScnds"
        Me.FadeOutInScnds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FadeOutInScnds.Size = New System.Drawing.Size(117, 17)
        Me.FadeOutInScnds.TabIndex = 1186
        Me.FadeOutInScnds.Text = "Fade Out in Seconds"
        Me.ToolTip2.SetToolTip(Me.FadeOutInScnds, "Salida en Segundos.")
        Me.FadeOutInScnds.UseVisualStyleBackColor = False
        '
        'UserInputSeconds
        '
        Me.UserInputSeconds.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UserInputSeconds.BackColor = System.Drawing.Color.White
        Me.UserInputSeconds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserInputSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserInputSeconds.ForeColor = System.Drawing.Color.Black
        Me.UserInputSeconds.Location = New System.Drawing.Point(172, 19)
        Me.UserInputSeconds.MaxLength = 5
        Me.UserInputSeconds.Name = "UserInputSeconds"
        Me.UserInputSeconds.Size = New System.Drawing.Size(38, 20)
        Me.UserInputSeconds.TabIndex = 1187
        Me.UserInputSeconds.Text = "5"
        Me.UserInputSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutomaticDJ
        '
        Me.AutomaticDJ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutomaticDJ.AutoSize = True
        Me.AutomaticDJ.BackColor = System.Drawing.Color.Black
        Me.AutomaticDJ.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.AutomaticDJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutomaticDJ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutomaticDJ.ForeColor = System.Drawing.Color.White
        Me.AutomaticDJ.Location = New System.Drawing.Point(587, 21)
        Me.AutomaticDJ.Name = "AutomaticDJ"
        Me.AutomaticDJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutomaticDJ.Size = New System.Drawing.Size(84, 17)
        Me.AutomaticDJ.TabIndex = 1013
        Me.AutomaticDJ.Text = "Automatic DJ"
        Me.ToolTip2.SetToolTip(Me.AutomaticDJ, "Discoteca Automático.")
        Me.AutomaticDJ.UseVisualStyleBackColor = False
        '
        'randomplayers
        '
        Me.randomplayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.randomplayers.AutoSize = True
        Me.randomplayers.BackColor = System.Drawing.Color.Black
        Me.randomplayers.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.randomplayers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.randomplayers.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.randomplayers.ForeColor = System.Drawing.Color.White
        Me.randomplayers.Location = New System.Drawing.Point(431, 21)
        Me.randomplayers.Name = "randomplayers"
        Me.randomplayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.randomplayers.Size = New System.Drawing.Size(99, 17)
        Me.randomplayers.TabIndex = 1217
        Me.randomplayers.Text = "Random Players"
        Me.ToolTip2.SetToolTip(Me.randomplayers, "Reproductor al Azar.")
        Me.randomplayers.UseVisualStyleBackColor = False
        '
        'randomItems
        '
        Me.randomItems.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.randomItems.AutoSize = True
        Me.randomItems.BackColor = System.Drawing.Color.Black
        Me.randomItems.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.randomItems.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.randomItems.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.randomItems.ForeColor = System.Drawing.Color.White
        Me.randomItems.Location = New System.Drawing.Point(254, 21)
        Me.randomItems.Name = "randomItems"
        Me.randomItems.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.randomItems.Size = New System.Drawing.Size(107, 17)
        Me.randomItems.TabIndex = 1215
        Me.randomItems.Text = "Random Selection"
        Me.ToolTip2.SetToolTip(Me.randomItems, "Selecciones al Azar.")
        Me.randomItems.UseVisualStyleBackColor = False
        '
        'Label296
        '
        Me.Label296.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.White
        Me.Label296.Location = New System.Drawing.Point(723, 23)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(48, 13)
        Me.Label296.TabIndex = 1262
        Me.Label296.Text = "Reset all"
        Me.ToolTip2.SetToolTip(Me.Label296, "Resetear.")
        '
        'TabPage49
        '
        Me.TabPage49.BackColor = System.Drawing.Color.Black
        Me.TabPage49.Controls.Add(Me.TableLayoutPanel52)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(845, 85)
        Me.TabPage49.TabIndex = 8
        Me.TabPage49.Text = "Scan"
        Me.ToolTip1.SetToolTip(Me.TabPage49, "Funciones de Volúmenes.")
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel52.ColumnCount = 6
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.88768!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.81844!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.1675!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.91247!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.83152!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.38239!))
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSliderActv, 1, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSliderTime, 5, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label813, 5, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label814, 1, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label815, 2, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSlidTwoP, 2, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label901, 4, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSlidMainP, 4, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label902, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSlideGo, 0, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label920, 3, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.VolumeSlidEightP, 3, 1)
        Me.TableLayoutPanel52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(6, 9)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 2
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(833, 66)
        Me.TableLayoutPanel52.TabIndex = 1536
        '
        'VolumeSliderActv
        '
        Me.VolumeSliderActv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSliderActv.AutoSize = True
        Me.VolumeSliderActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeSliderActv.ForeColor = System.Drawing.Color.White
        Me.VolumeSliderActv.Location = New System.Drawing.Point(121, 42)
        Me.VolumeSliderActv.Name = "VolumeSliderActv"
        Me.VolumeSliderActv.Size = New System.Drawing.Size(146, 17)
        Me.VolumeSliderActv.TabIndex = 1548
        Me.VolumeSliderActv.Text = "Activate Volume Functions"
        Me.ToolTip2.SetToolTip(Me.VolumeSliderActv, "Activar Funciones Automáticas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Volumenes.")
        Me.VolumeSliderActv.UseVisualStyleBackColor = True
        '
        'VolumeSliderTime
        '
        Me.VolumeSliderTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSliderTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeSliderTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeSliderTime.Location = New System.Drawing.Point(768, 40)
        Me.VolumeSliderTime.MaxLength = 5
        Me.VolumeSliderTime.Name = "VolumeSliderTime"
        Me.VolumeSliderTime.Size = New System.Drawing.Size(39, 20)
        Me.VolumeSliderTime.TabIndex = 1549
        Me.VolumeSliderTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.VolumeSliderTime, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia.")
        '
        'Label813
        '
        Me.Label813.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label813.AutoSize = True
        Me.Label813.ForeColor = System.Drawing.Color.White
        Me.Label813.Location = New System.Drawing.Point(769, 11)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(38, 13)
        Me.Label813.TabIndex = 1550
        Me.Label813.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label814
        '
        Me.Label814.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label814.AutoSize = True
        Me.Label814.ForeColor = System.Drawing.Color.White
        Me.Label814.Location = New System.Drawing.Point(121, 11)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(145, 13)
        Me.Label814.TabIndex = 1552
        Me.Label814.Text = "Automatic Volumes Functions"
        '
        'Label815
        '
        Me.Label815.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label815.AutoSize = True
        Me.Label815.ForeColor = System.Drawing.Color.White
        Me.Label815.Location = New System.Drawing.Point(343, 11)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(50, 13)
        Me.Label815.TabIndex = 1553
        Me.Label815.Text = "2 Players"
        '
        'VolumeSlidTwoP
        '
        Me.VolumeSlidTwoP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSlidTwoP.AutoSize = True
        Me.VolumeSlidTwoP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeSlidTwoP.ForeColor = System.Drawing.Color.White
        Me.VolumeSlidTwoP.Location = New System.Drawing.Point(337, 42)
        Me.VolumeSlidTwoP.Name = "VolumeSlidTwoP"
        Me.VolumeSlidTwoP.Size = New System.Drawing.Size(61, 17)
        Me.VolumeSlidTwoP.TabIndex = 1554
        Me.VolumeSlidTwoP.Text = "Activate"
        Me.ToolTip2.SetToolTip(Me.VolumeSlidTwoP, "Activar Volumenes Para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 Reproductores.")
        Me.VolumeSlidTwoP.UseVisualStyleBackColor = True
        '
        'Label901
        '
        Me.Label901.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label901.AutoSize = True
        Me.Label901.ForeColor = System.Drawing.Color.White
        Me.Label901.Location = New System.Drawing.Point(615, 11)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(109, 13)
        Me.Label901.TabIndex = 1555
        Me.Label901.Text = "Main Player / Player 1"
        '
        'VolumeSlidMainP
        '
        Me.VolumeSlidMainP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSlidMainP.AutoSize = True
        Me.VolumeSlidMainP.FlatAppearance.BorderSize = 0
        Me.VolumeSlidMainP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeSlidMainP.ForeColor = System.Drawing.Color.White
        Me.VolumeSlidMainP.Location = New System.Drawing.Point(639, 42)
        Me.VolumeSlidMainP.Name = "VolumeSlidMainP"
        Me.VolumeSlidMainP.Size = New System.Drawing.Size(61, 17)
        Me.VolumeSlidMainP.TabIndex = 1556
        Me.VolumeSlidMainP.Text = "Activate"
        Me.ToolTip2.SetToolTip(Me.VolumeSlidMainP, "Activar el Control del Volumen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Reproductor Principal.")
        Me.VolumeSlidMainP.UseVisualStyleBackColor = True
        '
        'Label902
        '
        Me.Label902.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label902.AutoSize = True
        Me.Label902.ForeColor = System.Drawing.Color.White
        Me.Label902.Location = New System.Drawing.Point(4, 11)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(91, 13)
        Me.Label902.TabIndex = 1557
        Me.Label902.Text = "Load Scan Control"
        '
        'VolumeSlideGo
        '
        Me.VolumeSlideGo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSlideGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VolumeSlideGo.Enabled = False
        Me.VolumeSlideGo.FlatAppearance.BorderSize = 0
        Me.VolumeSlideGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeSlideGo.Image = My.Resources.Resources.bullet_add_2
        Me.VolumeSlideGo.Location = New System.Drawing.Point(39, 39)
        Me.VolumeSlideGo.Name = "VolumeSlideGo"
        Me.VolumeSlideGo.Size = New System.Drawing.Size(22, 22)
        Me.VolumeSlideGo.TabIndex = 1558
        Me.ToolTip2.SetToolTip(Me.VolumeSlideGo, "Load the Scan Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Control del Oteador.")
        Me.VolumeSlideGo.UseVisualStyleBackColor = True
        '
        'Label920
        '
        Me.Label920.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label920.AutoSize = True
        Me.Label920.ForeColor = System.Drawing.Color.White
        Me.Label920.Location = New System.Drawing.Point(496, 11)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(50, 13)
        Me.Label920.TabIndex = 1559
        Me.Label920.Text = "8 Players" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'VolumeSlidEightP
        '
        Me.VolumeSlidEightP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSlidEightP.AutoSize = True
        Me.VolumeSlidEightP.FlatAppearance.BorderSize = 0
        Me.VolumeSlidEightP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeSlidEightP.ForeColor = System.Drawing.Color.White
        Me.VolumeSlidEightP.Location = New System.Drawing.Point(491, 42)
        Me.VolumeSlidEightP.Name = "VolumeSlidEightP"
        Me.VolumeSlidEightP.Size = New System.Drawing.Size(61, 17)
        Me.VolumeSlidEightP.TabIndex = 1560
        Me.VolumeSlidEightP.Text = "Activate"
        Me.ToolTip2.SetToolTip(Me.VolumeSlidEightP, "Activar Volumenes Para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8 Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VolumeSlidEightP.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage10.ForeColor = System.Drawing.Color.White
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(845, 85)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Programing Functions"
        Me.ToolTip1.SetToolTip(Me.TabPage10, "Acciones de Funciones.")
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 6
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.46144!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.58384!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.68543!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.03182!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.56548!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.182374!))
        Me.TableLayoutPanel10.Controls.Add(Me.FunctionsResetBtn, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.DateTimeFunctionsCheckBox, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label295, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.SongFunctionsCheckBox, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.PhotoFunctionsCheckBox, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.IndexSongFunctionsCheckbox, 2, 0)
        Me.TableLayoutPanel10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 22)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(837, 43)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'FunctionsResetBtn
        '
        Me.FunctionsResetBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FunctionsResetBtn.BackColor = System.Drawing.Color.Black
        Me.FunctionsResetBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FunctionsResetBtn.Image = My.Resources.Resources.hand_point
        Me.FunctionsResetBtn.Location = New System.Drawing.Point(815, 14)
        Me.FunctionsResetBtn.Name = "FunctionsResetBtn"
        Me.FunctionsResetBtn.Size = New System.Drawing.Size(13, 15)
        Me.FunctionsResetBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FunctionsResetBtn.TabIndex = 1259
        Me.FunctionsResetBtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.FunctionsResetBtn, "Resetear todas las Opciones.")
        '
        'DateTimeFunctionsCheckBox
        '
        Me.DateTimeFunctionsCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateTimeFunctionsCheckBox.AutoSize = True
        Me.DateTimeFunctionsCheckBox.BackColor = System.Drawing.Color.Black
        Me.DateTimeFunctionsCheckBox.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.DateTimeFunctionsCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DateTimeFunctionsCheckBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeFunctionsCheckBox.ForeColor = System.Drawing.Color.White
        Me.DateTimeFunctionsCheckBox.Location = New System.Drawing.Point(530, 13)
        Me.DateTimeFunctionsCheckBox.Name = "DateTimeFunctionsCheckBox"
        Me.DateTimeFunctionsCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimeFunctionsCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.DateTimeFunctionsCheckBox.TabIndex = 1241
        Me.DateTimeFunctionsCheckBox.Text = "Date / Time Functions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.DateTimeFunctionsCheckBox, "Funciones  Usando Fecha / Hora.")
        Me.DateTimeFunctionsCheckBox.UseVisualStyleBackColor = False
        '
        'Label295
        '
        Me.Label295.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(721, 15)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(48, 13)
        Me.Label295.TabIndex = 1260
        Me.Label295.Text = "Reset all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'SongFunctionsCheckBox
        '
        Me.SongFunctionsCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongFunctionsCheckBox.AutoSize = True
        Me.SongFunctionsCheckBox.BackColor = System.Drawing.Color.Black
        Me.SongFunctionsCheckBox.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SongFunctionsCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SongFunctionsCheckBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongFunctionsCheckBox.ForeColor = System.Drawing.Color.White
        Me.SongFunctionsCheckBox.Location = New System.Drawing.Point(23, 13)
        Me.SongFunctionsCheckBox.Name = "SongFunctionsCheckBox"
        Me.SongFunctionsCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SongFunctionsCheckBox.Size = New System.Drawing.Size(118, 17)
        Me.SongFunctionsCheckBox.TabIndex = 1236
        Me.SongFunctionsCheckBox.Text = "Selections Functions"
        Me.ToolTip2.SetToolTip(Me.SongFunctionsCheckBox, "Funciones Usando Selecciones.")
        Me.SongFunctionsCheckBox.UseVisualStyleBackColor = False
        '
        'PhotoFunctionsCheckBox
        '
        Me.PhotoFunctionsCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhotoFunctionsCheckBox.AutoSize = True
        Me.PhotoFunctionsCheckBox.BackColor = System.Drawing.Color.Black
        Me.PhotoFunctionsCheckBox.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.PhotoFunctionsCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhotoFunctionsCheckBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhotoFunctionsCheckBox.ForeColor = System.Drawing.Color.White
        Me.PhotoFunctionsCheckBox.Location = New System.Drawing.Point(196, 13)
        Me.PhotoFunctionsCheckBox.Name = "PhotoFunctionsCheckBox"
        Me.PhotoFunctionsCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhotoFunctionsCheckBox.Size = New System.Drawing.Size(98, 17)
        Me.PhotoFunctionsCheckBox.TabIndex = 1240
        Me.PhotoFunctionsCheckBox.Text = "Photo Functions"
        Me.ToolTip2.SetToolTip(Me.PhotoFunctionsCheckBox, "Funciones Usando Fotografías.")
        Me.PhotoFunctionsCheckBox.UseVisualStyleBackColor = False
        '
        'IndexSongFunctionsCheckbox
        '
        Me.IndexSongFunctionsCheckbox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexSongFunctionsCheckbox.AutoSize = True
        Me.IndexSongFunctionsCheckbox.BackColor = System.Drawing.Color.Black
        Me.IndexSongFunctionsCheckbox.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.IndexSongFunctionsCheckbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndexSongFunctionsCheckbox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndexSongFunctionsCheckbox.ForeColor = System.Drawing.Color.White
        Me.IndexSongFunctionsCheckbox.Location = New System.Drawing.Point(353, 13)
        Me.IndexSongFunctionsCheckbox.Name = "IndexSongFunctionsCheckbox"
        Me.IndexSongFunctionsCheckbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndexSongFunctionsCheckbox.Size = New System.Drawing.Size(122, 17)
        Me.IndexSongFunctionsCheckbox.TabIndex = 1263
        Me.IndexSongFunctionsCheckbox.Text = "Track Index Functions"
        Me.ToolTip2.SetToolTip(Me.IndexSongFunctionsCheckbox, "Funciones Usando Índice.")
        Me.IndexSongFunctionsCheckbox.UseVisualStyleBackColor = False
        '
        'TabPage48
        '
        Me.TabPage48.BackColor = System.Drawing.Color.Black
        Me.TabPage48.Controls.Add(Me.TableLayoutPanel51)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(845, 85)
        Me.TabPage48.TabIndex = 7
        Me.TabPage48.Text = "Search Automation"
        Me.ToolTip1.SetToolTip(Me.TabPage48, "Automatización en Colage")
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel51.ColumnCount = 6
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.65299!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.000815!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.712858!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.74646!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.75141!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.13547!))
        Me.TableLayoutPanel51.Controls.Add(Me.Label809, 3, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.AutoBusqueda, 3, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label684, 5, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.AutoBusqueda2, 5, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label794, 2, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.RunCollageAutoM, 2, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label807, 4, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.AutoBackGBusqueda, 4, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label214, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.ActvSmartCollage, 0, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.SmartCollageInp, 1, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label285, 1, 0)
        Me.TableLayoutPanel51.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(6, 9)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 2
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(833, 66)
        Me.TableLayoutPanel51.TabIndex = 1535
        '
        'Label809
        '
        Me.Label809.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label809.AutoSize = True
        Me.Label809.ForeColor = System.Drawing.Color.White
        Me.Label809.Location = New System.Drawing.Point(312, 11)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(177, 13)
        Me.Label809.TabIndex = 1553
        Me.Label809.Text = "Search Pictures for the Front Frames"
        '
        'AutoBusqueda
        '
        Me.AutoBusqueda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoBusqueda.AutoSize = True
        Me.AutoBusqueda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoBusqueda.ForeColor = System.Drawing.Color.White
        Me.AutoBusqueda.Location = New System.Drawing.Point(375, 42)
        Me.AutoBusqueda.Name = "AutoBusqueda"
        Me.AutoBusqueda.Size = New System.Drawing.Size(52, 17)
        Me.AutoBusqueda.TabIndex = 1554
        Me.AutoBusqueda.Text = "Select"
        Me.ToolTip2.SetToolTip(Me.AutoBusqueda, "Activar Búsqueda de fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para Los Cuadros del Frente.")
        Me.AutoBusqueda.UseVisualStyleBackColor = True
        '
        'Label684
        '
        Me.Label684.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label684.AutoSize = True
        Me.Label684.ForeColor = System.Drawing.Color.White
        Me.Label684.Location = New System.Drawing.Point(705, 11)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(119, 13)
        Me.Label684.TabIndex = 1555
        Me.Label684.Text = "Search for Music / Video"
        '
        'AutoBusqueda2
        '
        Me.AutoBusqueda2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoBusqueda2.AutoSize = True
        Me.AutoBusqueda2.FlatAppearance.BorderSize = 0
        Me.AutoBusqueda2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoBusqueda2.ForeColor = System.Drawing.Color.White
        Me.AutoBusqueda2.Location = New System.Drawing.Point(738, 42)
        Me.AutoBusqueda2.Name = "AutoBusqueda2"
        Me.AutoBusqueda2.Size = New System.Drawing.Size(52, 17)
        Me.AutoBusqueda2.TabIndex = 1556
        Me.AutoBusqueda2.Text = "Select"
        Me.ToolTip2.SetToolTip(Me.AutoBusqueda2, "Activar Búsqueda de Selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Musicales y de Video.")
        Me.AutoBusqueda2.UseVisualStyleBackColor = True
        '
        'Label794
        '
        Me.Label794.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label794.AutoSize = True
        Me.Label794.ForeColor = System.Drawing.Color.White
        Me.Label794.Location = New System.Drawing.Point(230, 11)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(63, 13)
        Me.Label794.TabIndex = 1557
        Me.Label794.Text = "Manual Run" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RunCollageAutoM
        '
        Me.RunCollageAutoM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RunCollageAutoM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunCollageAutoM.FlatAppearance.BorderSize = 0
        Me.RunCollageAutoM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunCollageAutoM.Image = My.Resources.Resources.hand_point
        Me.RunCollageAutoM.Location = New System.Drawing.Point(243, 39)
        Me.RunCollageAutoM.Name = "RunCollageAutoM"
        Me.RunCollageAutoM.Size = New System.Drawing.Size(38, 23)
        Me.RunCollageAutoM.TabIndex = 1558
        Me.ToolTip2.SetToolTip(Me.RunCollageAutoM, "Ejecutar la Búsqueda.")
        Me.RunCollageAutoM.UseVisualStyleBackColor = True
        '
        'Label807
        '
        Me.Label807.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label807.AutoSize = True
        Me.Label807.ForeColor = System.Drawing.Color.White
        Me.Label807.Location = New System.Drawing.Point(513, 11)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(170, 13)
        Me.Label807.TabIndex = 1559
        Me.Label807.Text = "Search Pictures for the Background" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'AutoBackGBusqueda
        '
        Me.AutoBackGBusqueda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoBackGBusqueda.AutoSize = True
        Me.AutoBackGBusqueda.FlatAppearance.BorderSize = 0
        Me.AutoBackGBusqueda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoBackGBusqueda.ForeColor = System.Drawing.Color.White
        Me.AutoBackGBusqueda.Location = New System.Drawing.Point(572, 42)
        Me.AutoBackGBusqueda.Name = "AutoBackGBusqueda"
        Me.AutoBackGBusqueda.Size = New System.Drawing.Size(52, 17)
        Me.AutoBackGBusqueda.TabIndex = 1560
        Me.AutoBackGBusqueda.Text = "Select"
        Me.ToolTip2.SetToolTip(Me.AutoBackGBusqueda, "Activar Búsqueda de fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para Los Cuadros del Trasfondo.")
        Me.AutoBackGBusqueda.UseVisualStyleBackColor = True
        '
        'Label214
        '
        Me.Label214.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label214.AutoSize = True
        Me.Label214.ForeColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(48, 11)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(75, 13)
        Me.Label214.TabIndex = 1561
        Me.Label214.Text = "Search Actions"
        '
        'ActvSmartCollage
        '
        Me.ActvSmartCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActvSmartCollage.AutoSize = True
        Me.ActvSmartCollage.FlatAppearance.BorderSize = 0
        Me.ActvSmartCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvSmartCollage.ForeColor = System.Drawing.Color.White
        Me.ActvSmartCollage.Location = New System.Drawing.Point(39, 42)
        Me.ActvSmartCollage.Name = "ActvSmartCollage"
        Me.ActvSmartCollage.Size = New System.Drawing.Size(94, 17)
        Me.ActvSmartCollage.TabIndex = 1562
        Me.ActvSmartCollage.Text = "Activate Timing"
        Me.ToolTip1.SetToolTip(Me.ActvSmartCollage, "Activate Timing for each search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Sequencia de tiempo para la búsqueda.")
        Me.ActvSmartCollage.UseVisualStyleBackColor = True
        '
        'SmartCollageInp
        '
        Me.SmartCollageInp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartCollageInp.Location = New System.Drawing.Point(175, 39)
        Me.SmartCollageInp.Name = "SmartCollageInp"
        Me.SmartCollageInp.Size = New System.Drawing.Size(43, 21)
        Me.SmartCollageInp.TabIndex = 1563
        Me.SmartCollageInp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.SmartCollageInp, "Entrar el tiempo de sequencia.")
        '
        'Label285
        '
        Me.Label285.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label285.AutoSize = True
        Me.Label285.ForeColor = System.Drawing.Color.White
        Me.Label285.Location = New System.Drawing.Point(177, 11)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(38, 13)
        Me.Label285.TabIndex = 1564
        Me.Label285.Text = "Timing"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.Controls.Add(Me.TableLayoutPanel11)
        Me.TabPage7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage7.ForeColor = System.Drawing.Color.White
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(845, 85)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Automatic Controls Selectors"
        Me.ToolTip1.SetToolTip(Me.TabPage7, "Controles Automáticos.")
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.Controls.Add(Me.CheckBoxVolumeControl, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.AutoOpenPlayers, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.SecurityVolControl, 2, 0)
        Me.TableLayoutPanel11.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(836, 38)
        Me.TableLayoutPanel11.TabIndex = 1
        '
        'CheckBoxVolumeControl
        '
        Me.CheckBoxVolumeControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxVolumeControl.AutoSize = True
        Me.CheckBoxVolumeControl.BackColor = System.Drawing.Color.Black
        Me.CheckBoxVolumeControl.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxVolumeControl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxVolumeControl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxVolumeControl.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVolumeControl.Location = New System.Drawing.Point(50, 10)
        Me.CheckBoxVolumeControl.Name = "CheckBoxVolumeControl"
        Me.CheckBoxVolumeControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxVolumeControl.Size = New System.Drawing.Size(178, 17)
        Me.CheckBoxVolumeControl.TabIndex = 1206
        Me.CheckBoxVolumeControl.Text = "Automatic Volume Raiser Control"
        Me.ToolTip2.SetToolTip(Me.CheckBoxVolumeControl, "Control del Aumento del Volumen Automático.")
        Me.CheckBoxVolumeControl.UseVisualStyleBackColor = False
        '
        'AutoOpenPlayers
        '
        Me.AutoOpenPlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoOpenPlayers.AutoSize = True
        Me.AutoOpenPlayers.BackColor = System.Drawing.Color.Black
        Me.AutoOpenPlayers.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.AutoOpenPlayers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoOpenPlayers.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoOpenPlayers.ForeColor = System.Drawing.Color.White
        Me.AutoOpenPlayers.Location = New System.Drawing.Point(334, 10)
        Me.AutoOpenPlayers.Name = "AutoOpenPlayers"
        Me.AutoOpenPlayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutoOpenPlayers.Size = New System.Drawing.Size(167, 17)
        Me.AutoOpenPlayers.TabIndex = 1226
        Me.AutoOpenPlayers.Text = "Automatic Player Open Control"
        Me.ToolTip2.SetToolTip(Me.AutoOpenPlayers, "Control Automático para abrir los Reproductores.")
        Me.AutoOpenPlayers.UseVisualStyleBackColor = False
        '
        'SecurityVolControl
        '
        Me.SecurityVolControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SecurityVolControl.AutoSize = True
        Me.SecurityVolControl.BackColor = System.Drawing.Color.Black
        Me.SecurityVolControl.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SecurityVolControl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecurityVolControl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityVolControl.ForeColor = System.Drawing.Color.White
        Me.SecurityVolControl.Location = New System.Drawing.Point(635, 10)
        Me.SecurityVolControl.Name = "SecurityVolControl"
        Me.SecurityVolControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecurityVolControl.Size = New System.Drawing.Size(122, 17)
        Me.SecurityVolControl.TabIndex = 1209
        Me.SecurityVolControl.Text = "Safety Control Option"
        Me.ToolTip2.SetToolTip(Me.SecurityVolControl, "Control de Seguridad.")
        Me.SecurityVolControl.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage9.Controls.Add(Me.AutoDJactnsChk)
        Me.TabPage9.ForeColor = System.Drawing.Color.White
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(845, 85)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "DJ Selections Searcher"
        Me.ToolTip1.SetToolTip(Me.TabPage9, "Busqueda de Selecciones.")
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 4
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.65236!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.92593!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.64248!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.27573!))
        Me.TableLayoutPanel12.Controls.Add(Me.SearchAndPlayAll, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.SearchAndPlayMusic, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.SearchAndPlayVideo, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label842, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label849, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PlayerAutDJSel, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.PlayerAutDJSel2, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label66, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label67, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label1230, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label1231, 3, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.PlayerAutDJSel3, 2, 2)
        Me.TableLayoutPanel12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(138, 5)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(702, 76)
        Me.TableLayoutPanel12.TabIndex = 2
        '
        'SearchAndPlayAll
        '
        Me.SearchAndPlayAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchAndPlayAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchAndPlayAll.FlatAppearance.BorderSize = 0
        Me.SearchAndPlayAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchAndPlayAll.Image = My.Resources.Resources.bullet_add_1
        Me.SearchAndPlayAll.Location = New System.Drawing.Point(48, 54)
        Me.SearchAndPlayAll.Name = "SearchAndPlayAll"
        Me.SearchAndPlayAll.Size = New System.Drawing.Size(18, 17)
        Me.SearchAndPlayAll.TabIndex = 16
        Me.ToolTip2.SetToolTip(Me.SearchAndPlayAll, "Buscar todas clases de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciones Musicales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SearchAndPlayAll.UseVisualStyleBackColor = True
        Me.SearchAndPlayAll.Visible = False
        '
        'SearchAndPlayMusic
        '
        Me.SearchAndPlayMusic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchAndPlayMusic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchAndPlayMusic.FlatAppearance.BorderSize = 0
        Me.SearchAndPlayMusic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchAndPlayMusic.Image = My.Resources.Resources.bullet_add_1
    End Sub

End Class
