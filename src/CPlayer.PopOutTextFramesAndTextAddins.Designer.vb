Option Compare Text

Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose4, 4, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose5, 5, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose6, 6, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose7, 7, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose8, 8, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label1071, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans1, 1, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans2, 2, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans3, 3, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans4, 4, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans5, 5, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans6, 6, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans7, 7, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.TextTrans8, 8, 1)
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(5, 9)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 4
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(833, 90)
        Me.TableLayoutPanel48.TabIndex = 1536
        '
        'CollageTxtFrame8
        '
        Me.CollageTxtFrame8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame8.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame8.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame8.Location = New System.Drawing.Point(779, 48)
        Me.CollageTxtFrame8.Name = "CollageTxtFrame8"
        Me.CollageTxtFrame8.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame8.TabIndex = 1454
        Me.CollageTxtFrame8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame8, "Click to Open Pop Out Text 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 8.")
        '
        'CollageTxtFrame7
        '
        Me.CollageTxtFrame7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame7.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame7.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame7.Location = New System.Drawing.Point(688, 48)
        Me.CollageTxtFrame7.Name = "CollageTxtFrame7"
        Me.CollageTxtFrame7.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame7.TabIndex = 1453
        Me.CollageTxtFrame7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame7, "Click to Open Pop Out Text 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 7.")
        '
        'CollageTxtFrame6
        '
        Me.CollageTxtFrame6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame6.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame6.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame6.Location = New System.Drawing.Point(601, 48)
        Me.CollageTxtFrame6.Name = "CollageTxtFrame6"
        Me.CollageTxtFrame6.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame6.TabIndex = 1452
        Me.CollageTxtFrame6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame6, "Click to Open Pop Out Text 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 6.")
        '
        'CollageTxtFrame5
        '
        Me.CollageTxtFrame5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame5.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame5.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame5.Location = New System.Drawing.Point(514, 48)
        Me.CollageTxtFrame5.Name = "CollageTxtFrame5"
        Me.CollageTxtFrame5.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame5.TabIndex = 1451
        Me.CollageTxtFrame5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame5, "Click to Open Pop Out Text 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 5.")
        '
        'CollageTxtFrame4
        '
        Me.CollageTxtFrame4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame4.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame4.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame4.Location = New System.Drawing.Point(427, 48)
        Me.CollageTxtFrame4.Name = "CollageTxtFrame4"
        Me.CollageTxtFrame4.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame4.TabIndex = 1450
        Me.CollageTxtFrame4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame4, "Click to Open Pop Out Text 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 4.")
        '
        'CollageTxtFrame3
        '
        Me.CollageTxtFrame3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame3.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame3.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame3.Location = New System.Drawing.Point(340, 48)
        Me.CollageTxtFrame3.Name = "CollageTxtFrame3"
        Me.CollageTxtFrame3.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame3.TabIndex = 1449
        Me.CollageTxtFrame3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame3, "Click to Open Pop Out Text 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 3.")
        '
        'AddFadeTxtEffLabel
        '
        Me.AddFadeTxtEffLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AddFadeTxtEffLabel.AutoSize = True
        Me.AddFadeTxtEffLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AddFadeTxtEffLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFadeTxtEffLabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.AddFadeTxtEffLabel.Location = New System.Drawing.Point(4, 5)
        Me.AddFadeTxtEffLabel.Name = "AddFadeTxtEffLabel"
        Me.AddFadeTxtEffLabel.Size = New System.Drawing.Size(122, 13)
        Me.AddFadeTxtEffLabel.TabIndex = 1532
        Me.AddFadeTxtEffLabel.Text = "Real Time Fading Effects:"
        Me.ToolTip1.SetToolTip(Me.AddFadeTxtEffLabel, "Añadir Efectos.")
        '
        'CollageTxtFrame2
        '
        Me.CollageTxtFrame2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame2.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame2.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame2.Location = New System.Drawing.Point(253, 48)
        Me.CollageTxtFrame2.Name = "CollageTxtFrame2"
        Me.CollageTxtFrame2.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame2.TabIndex = 1448
        Me.CollageTxtFrame2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame2, "Click to Open Pop Out Text 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 2.")
        '
        'CollageTxtFrame1
        '
        Me.CollageTxtFrame1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrame1.BackColor = System.Drawing.Color.Transparent
        Me.CollageTxtFrame1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrame1.Image = My.Resources.Resources.desktop
        Me.CollageTxtFrame1.Location = New System.Drawing.Point(166, 48)
        Me.CollageTxtFrame1.Name = "CollageTxtFrame1"
        Me.CollageTxtFrame1.Size = New System.Drawing.Size(13, 14)
        Me.CollageTxtFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageTxtFrame1.TabIndex = 1223
        Me.CollageTxtFrame1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrame1, "Click to Open Pop Out Text 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear" & _
        " Aquí para Visualizar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 1.")
        '
        'AddEffectTxt1
        '
        Me.AddEffectTxt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt1.AutoSize = True
        Me.AddEffectTxt1.FlatAppearance.BorderSize = 0
        Me.AddEffectTxt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt1.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt1.Location = New System.Drawing.Point(167, 6)
        Me.AddEffectTxt1.Name = "AddEffectTxt1"
        Me.AddEffectTxt1.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt1.TabIndex = 1540
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt1, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffectTxt1.UseVisualStyleBackColor = True
        '
        'AddEffectTxt2
        '
        Me.AddEffectTxt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt2.AutoSize = True
        Me.AddEffectTxt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt2.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt2.Location = New System.Drawing.Point(254, 6)
        Me.AddEffectTxt2.Name = "AddEffectTxt2"
        Me.AddEffectTxt2.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt2.TabIndex = 1541
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt2, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 2.")
        Me.AddEffectTxt2.UseVisualStyleBackColor = True
        '
        'AddEffectTxt3
        '
        Me.AddEffectTxt3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt3.AutoSize = True
        Me.AddEffectTxt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt3.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt3.Location = New System.Drawing.Point(341, 6)
        Me.AddEffectTxt3.Name = "AddEffectTxt3"
        Me.AddEffectTxt3.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt3.TabIndex = 1542
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt3, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 3.")
        Me.AddEffectTxt3.UseVisualStyleBackColor = True
        '
        'AddEffectTxt4
        '
        Me.AddEffectTxt4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt4.AutoSize = True
        Me.AddEffectTxt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt4.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt4.Location = New System.Drawing.Point(428, 6)
        Me.AddEffectTxt4.Name = "AddEffectTxt4"
        Me.AddEffectTxt4.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt4.TabIndex = 1543
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt4, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 4.")
        Me.AddEffectTxt4.UseVisualStyleBackColor = True
        '
        'AddEffectTxt5
        '
        Me.AddEffectTxt5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt5.AutoSize = True
        Me.AddEffectTxt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt5.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt5.Location = New System.Drawing.Point(515, 6)
        Me.AddEffectTxt5.Name = "AddEffectTxt5"
        Me.AddEffectTxt5.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt5.TabIndex = 1544
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt5, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 5.")
        Me.AddEffectTxt5.UseVisualStyleBackColor = True
        '
        'AddEffectTxt6
        '
        Me.AddEffectTxt6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt6.AutoSize = True
        Me.AddEffectTxt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt6.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt6.Location = New System.Drawing.Point(602, 6)
        Me.AddEffectTxt6.Name = "AddEffectTxt6"
        Me.AddEffectTxt6.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt6.TabIndex = 1545
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt6, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 6.")
        Me.AddEffectTxt6.UseVisualStyleBackColor = True
        '
        'AddEffectTxt7
        '
        Me.AddEffectTxt7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt7.AutoSize = True
        Me.AddEffectTxt7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt7.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt7.Location = New System.Drawing.Point(689, 6)
        Me.AddEffectTxt7.Name = "AddEffectTxt7"
        Me.AddEffectTxt7.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt7.TabIndex = 1546
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt7, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 7.")
        Me.AddEffectTxt7.UseVisualStyleBackColor = True
        '
        'AddEffectTxt8
        '
        Me.AddEffectTxt8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffectTxt8.AutoSize = True
        Me.AddEffectTxt8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffectTxt8.ForeColor = System.Drawing.Color.White
        Me.AddEffectTxt8.Location = New System.Drawing.Point(779, 6)
        Me.AddEffectTxt8.Name = "AddEffectTxt8"
        Me.AddEffectTxt8.Size = New System.Drawing.Size(12, 11)
        Me.AddEffectTxt8.TabIndex = 1547
        Me.ToolTip2.SetToolTip(Me.AddEffectTxt8, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Texto Saltante 8.")
        Me.AddEffectTxt8.UseVisualStyleBackColor = True
        '
        'Label1225
        '
        Me.Label1225.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1225.AutoSize = True
        Me.Label1225.ForeColor = System.Drawing.Color.White
        Me.Label1225.Location = New System.Drawing.Point(4, 49)
        Me.Label1225.Name = "Label1225"
        Me.Label1225.Size = New System.Drawing.Size(93, 13)
        Me.Label1225.TabIndex = 1551
        Me.Label1225.Text = "Open Text Frames:"
        '
        'Label1226
        '
        Me.Label1226.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1226.AutoSize = True
        Me.Label1226.ForeColor = System.Drawing.Color.White
        Me.Label1226.Location = New System.Drawing.Point(4, 71)
        Me.Label1226.Name = "Label1226"
        Me.Label1226.Size = New System.Drawing.Size(94, 13)
        Me.Label1226.TabIndex = 1552
        Me.Label1226.Text = "Close Text Frames:"
        '
        'CollageTxtFrameClose1
        '
        Me.CollageTxtFrameClose1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose1.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose1.Location = New System.Drawing.Point(165, 70)
        Me.CollageTxtFrameClose1.Name = "CollageTxtFrameClose1"
        Me.CollageTxtFrameClose1.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose1.TabIndex = 1553
        Me.CollageTxtFrameClose1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose1, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 1.")
        '
        'CollageTxtFrameClose2
        '
        Me.CollageTxtFrameClose2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose2.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose2.Location = New System.Drawing.Point(252, 70)
        Me.CollageTxtFrameClose2.Name = "CollageTxtFrameClose2"
        Me.CollageTxtFrameClose2.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose2.TabIndex = 1554
        Me.CollageTxtFrameClose2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose2, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 2.")
        '
        'CollageTxtFrameClose3
        '
        Me.CollageTxtFrameClose3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose3.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose3.Location = New System.Drawing.Point(339, 70)
        Me.CollageTxtFrameClose3.Name = "CollageTxtFrameClose3"
        Me.CollageTxtFrameClose3.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose3.TabIndex = 1555
        Me.CollageTxtFrameClose3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose3, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 3.")
        '
        'CollageTxtFrameClose4
        '
        Me.CollageTxtFrameClose4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose4.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose4.Location = New System.Drawing.Point(426, 70)
        Me.CollageTxtFrameClose4.Name = "CollageTxtFrameClose4"
        Me.CollageTxtFrameClose4.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose4.TabIndex = 1556
        Me.CollageTxtFrameClose4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose4, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 4.")
        '
        'CollageTxtFrameClose5
        '
        Me.CollageTxtFrameClose5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose5.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose5.Location = New System.Drawing.Point(513, 70)
        Me.CollageTxtFrameClose5.Name = "CollageTxtFrameClose5"
        Me.CollageTxtFrameClose5.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose5.TabIndex = 1557
        Me.CollageTxtFrameClose5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose5, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 5.")
        '
        'CollageTxtFrameClose6
        '
        Me.CollageTxtFrameClose6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose6.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose6.Location = New System.Drawing.Point(600, 70)
        Me.CollageTxtFrameClose6.Name = "CollageTxtFrameClose6"
        Me.CollageTxtFrameClose6.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose6.TabIndex = 1558
        Me.CollageTxtFrameClose6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose6, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 6.")
        '
        'CollageTxtFrameClose7
        '
        Me.CollageTxtFrameClose7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose7.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose7.Location = New System.Drawing.Point(687, 70)
        Me.CollageTxtFrameClose7.Name = "CollageTxtFrameClose7"
        Me.CollageTxtFrameClose7.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose7.TabIndex = 1559
        Me.CollageTxtFrameClose7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose7, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 7.")
        '
        'CollageTxtFrameClose8
        '
        Me.CollageTxtFrameClose8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageTxtFrameClose8.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageTxtFrameClose8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageTxtFrameClose8.Location = New System.Drawing.Point(777, 70)
        Me.CollageTxtFrameClose8.Name = "CollageTxtFrameClose8"
        Me.CollageTxtFrameClose8.Size = New System.Drawing.Size(16, 16)
        Me.CollageTxtFrameClose8.TabIndex = 1560
        Me.CollageTxtFrameClose8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageTxtFrameClose8, "Cliquear Aquí para Cerrar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 8.")
        '
        'Label1071
        '
        Me.Label1071.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1071.AutoSize = True
        Me.Label1071.ForeColor = System.Drawing.Color.White
        Me.Label1071.Location = New System.Drawing.Point(4, 27)
        Me.Label1071.Name = "Label1071"
        Me.Label1071.Size = New System.Drawing.Size(73, 13)
        Me.Label1071.TabIndex = 1561
        Me.Label1071.Text = "Transparency:"
        '
        'TextTrans1
        '
        Me.TextTrans1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans1.AutoSize = True
        Me.TextTrans1.FlatAppearance.BorderSize = 0
        Me.TextTrans1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans1.ForeColor = System.Drawing.Color.White
        Me.TextTrans1.Location = New System.Drawing.Point(167, 28)
        Me.TextTrans1.Name = "TextTrans1"
        Me.TextTrans1.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans1.TabIndex = 1562
        Me.ToolTip1.SetToolTip(Me.TextTrans1, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans1.UseVisualStyleBackColor = True
        '
        'TextTrans2
        '
        Me.TextTrans2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans2.AutoSize = True
        Me.TextTrans2.FlatAppearance.BorderSize = 0
        Me.TextTrans2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans2.ForeColor = System.Drawing.Color.White
        Me.TextTrans2.Location = New System.Drawing.Point(254, 28)
        Me.TextTrans2.Name = "TextTrans2"
        Me.TextTrans2.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans2.TabIndex = 1563
        Me.ToolTip1.SetToolTip(Me.TextTrans2, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans2.UseVisualStyleBackColor = True
        '
        'TextTrans3
        '
        Me.TextTrans3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans3.AutoSize = True
        Me.TextTrans3.FlatAppearance.BorderSize = 0
        Me.TextTrans3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans3.ForeColor = System.Drawing.Color.White
        Me.TextTrans3.Location = New System.Drawing.Point(341, 28)
        Me.TextTrans3.Name = "TextTrans3"
        Me.TextTrans3.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans3.TabIndex = 1564
        Me.ToolTip1.SetToolTip(Me.TextTrans3, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans3.UseVisualStyleBackColor = True
        '
        'TextTrans4
        '
        Me.TextTrans4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans4.AutoSize = True
        Me.TextTrans4.FlatAppearance.BorderSize = 0
        Me.TextTrans4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans4.ForeColor = System.Drawing.Color.White
        Me.TextTrans4.Location = New System.Drawing.Point(428, 28)
        Me.TextTrans4.Name = "TextTrans4"
        Me.TextTrans4.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans4.TabIndex = 1565
        Me.ToolTip1.SetToolTip(Me.TextTrans4, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans4.UseVisualStyleBackColor = True
        '
        'TextTrans5
        '
        Me.TextTrans5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans5.AutoSize = True
        Me.TextTrans5.FlatAppearance.BorderSize = 0
        Me.TextTrans5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans5.ForeColor = System.Drawing.Color.White
        Me.TextTrans5.Location = New System.Drawing.Point(515, 28)
        Me.TextTrans5.Name = "TextTrans5"
        Me.TextTrans5.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans5.TabIndex = 1566
        Me.ToolTip1.SetToolTip(Me.TextTrans5, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans5.UseVisualStyleBackColor = True
        '
        'TextTrans6
        '
        Me.TextTrans6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans6.AutoSize = True
        Me.TextTrans6.FlatAppearance.BorderSize = 0
        Me.TextTrans6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans6.ForeColor = System.Drawing.Color.White
        Me.TextTrans6.Location = New System.Drawing.Point(602, 28)
        Me.TextTrans6.Name = "TextTrans6"
        Me.TextTrans6.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans6.TabIndex = 1567
        Me.ToolTip1.SetToolTip(Me.TextTrans6, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans6.UseVisualStyleBackColor = True
        '
        'TextTrans7
        '
        Me.TextTrans7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans7.AutoSize = True
        Me.TextTrans7.FlatAppearance.BorderSize = 0
        Me.TextTrans7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans7.ForeColor = System.Drawing.Color.White
        Me.TextTrans7.Location = New System.Drawing.Point(689, 28)
        Me.TextTrans7.Name = "TextTrans7"
        Me.TextTrans7.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans7.TabIndex = 1568
        Me.ToolTip1.SetToolTip(Me.TextTrans7, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans7.UseVisualStyleBackColor = True
        '
        'TextTrans8
        '
        Me.TextTrans8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTrans8.AutoSize = True
        Me.TextTrans8.FlatAppearance.BorderSize = 0
        Me.TextTrans8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTrans8.ForeColor = System.Drawing.Color.White
        Me.TextTrans8.Location = New System.Drawing.Point(779, 28)
        Me.TextTrans8.Name = "TextTrans8"
        Me.TextTrans8.Size = New System.Drawing.Size(12, 11)
        Me.TextTrans8.TabIndex = 1569
        Me.ToolTip1.SetToolTip(Me.TextTrans8, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Text Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Effecto de Transpa" & _
        "rencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro de Texto Saltante 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTrans8.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.Black
        Me.TabPage21.Controls.Add(Me.TableLayoutPanel41)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(845, 108)
        Me.TabPage21.TabIndex = 4
        Me.TabPage21.Text = "Text Add-ins"
        Me.ToolTip1.SetToolTip(Me.TabPage21, "Configurar las Opciones de Textos.")
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel41.ColumnCount = 9
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.50298!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.1921!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.516121!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.516501!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.03052!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.789208!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.150853!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.150853!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.150853!))
        Me.TableLayoutPanel41.Controls.Add(Me.ExtTextScrollingTime, 2, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.maintxtgo, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.MovingExtrnalTxtChk, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label880, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ExtTextTiming, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ExternalTextSlideChk, 0, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label886, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.StartUpTChk, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.lsidetextInp, 4, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.ExternalTextPopOut, 4, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ExtText2FontSize, 6, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label68, 6, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label69, 7, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label72, 8, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.ExtText2Color, 7, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ExtText2BackColor, 8, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label73, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label589, 3, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label600, 3, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ExtTextScrollWTime, 3, 2)
        Me.TableLayoutPanel41.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel41.ForeColor = System.Drawing.Color.White
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(3, 5)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 3
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(837, 96)
        Me.TableLayoutPanel41.TabIndex = 0
        '
        'ExtTextScrollingTime
        '
        Me.ExtTextScrollingTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtTextScrollingTime.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ExtTextScrollingTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtTextScrollingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtTextScrollingTime.Location = New System.Drawing.Point(313, 70)
        Me.ExtTextScrollingTime.MaxLength = 4
        Me.ExtTextScrollingTime.Name = "ExtTextScrollingTime"
        Me.ExtTextScrollingTime.Size = New System.Drawing.Size(29, 20)
        Me.ExtTextScrollingTime.TabIndex = 1910
        Me.ExtTextScrollingTime.Text = "50"
        Me.ExtTextScrollingTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ExtTextScrollingTime, "Tiempo de Sequencia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Desplazamiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        '
        'maintxtgo
        '
        Me.maintxtgo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.maintxtgo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maintxtgo.FlatAppearance.BorderSize = 0
        Me.maintxtgo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.maintxtgo.Image = My.Resources.Resources.hand_point
        Me.maintxtgo.Location = New System.Drawing.Point(321, 10)
        Me.maintxtgo.Name = "maintxtgo"
        Me.maintxtgo.Size = New System.Drawing.Size(13, 16)
        Me.maintxtgo.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.maintxtgo, "Ejecutar.")
        Me.maintxtgo.UseVisualStyleBackColor = True
        '
        'MovingExtrnalTxtChk
        '
        Me.MovingExtrnalTxtChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MovingExtrnalTxtChk.AutoSize = True
        Me.MovingExtrnalTxtChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MovingExtrnalTxtChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingExtrnalTxtChk.Location = New System.Drawing.Point(4, 41)
        Me.MovingExtrnalTxtChk.Name = "MovingExtrnalTxtChk"
        Me.MovingExtrnalTxtChk.Size = New System.Drawing.Size(140, 17)
        Me.MovingExtrnalTxtChk.TabIndex = 9
        Me.MovingExtrnalTxtChk.Text = "Pop Out Extra Text Option"
        Me.ToolTip2.SetToolTip(Me.MovingExtrnalTxtChk, "Visualizar el Texto Externo Añadido.")
        Me.MovingExtrnalTxtChk.UseVisualStyleBackColor = True
        '
        'Label880
        '
        Me.Label880.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label880.AutoSize = True
        Me.Label880.ForeColor = System.Drawing.Color.White
        Me.Label880.Location = New System.Drawing.Point(182, 43)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(94, 13)
        Me.Label880.TabIndex = 1909
        Me.Label880.Text = "Movement Timing:"
        '
        'ExtTextTiming
        '
        Me.ExtTextTiming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtTextTiming.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ExtTextTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtTextTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtTextTiming.Location = New System.Drawing.Point(313, 40)
        Me.ExtTextTiming.MaxLength = 4
        Me.ExtTextTiming.Name = "ExtTextTiming"
        Me.ExtTextTiming.Size = New System.Drawing.Size(29, 20)
        Me.ExtTextTiming.TabIndex = 1909
        Me.ExtTextTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ExtTextTiming, "Tiempo de Sequencia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ExternalTextSlideChk
        '
        Me.ExternalTextSlideChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExternalTextSlideChk.AutoSize = True
        Me.ExternalTextSlideChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternalTextSlideChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalTextSlideChk.Location = New System.Drawing.Point(4, 71)
        Me.ExternalTextSlideChk.Name = "ExternalTextSlideChk"
        Me.ExternalTextSlideChk.Size = New System.Drawing.Size(141, 17)
        Me.ExternalTextSlideChk.TabIndex = 1913
        Me.ExternalTextSlideChk.Text = "Popped Out Text Scrolling"
        Me.ToolTip2.SetToolTip(Me.ExternalTextSlideChk, "Texto en Desplazamiento.")
        Me.ExternalTextSlideChk.UseVisualStyleBackColor = True
        '
        'Label886
        '
        Me.Label886.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label886.AutoSize = True
        Me.Label886.Location = New System.Drawing.Point(176, 73)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(107, 13)
        Me.Label886.TabIndex = 1914
        Me.Label886.Text = "Scroll Timings [W / H]:"
        '
        'StartUpTChk
        '
        Me.StartUpTChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StartUpTChk.AutoSize = True
        Me.StartUpTChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartUpTChk.Location = New System.Drawing.Point(4, 9)
        Me.StartUpTChk.Name = "StartUpTChk"
        Me.StartUpTChk.Size = New System.Drawing.Size(126, 17)
        Me.StartUpTChk.TabIndex = 1921
        Me.StartUpTChk.Text = "Controller Border Text"
        Me.ToolTip2.SetToolTip(Me.StartUpTChk, "Controlar el Texto del Controlador General.")
        Me.StartUpTChk.UseVisualStyleBackColor = True
        '
        'lsidetextInp
        '
        Me.lsidetextInp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lsidetextInp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lsidetextInp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsidetextInp.ForeColor = System.Drawing.Color.Black
        Me.lsidetextInp.Location = New System.Drawing.Point(450, 7)
        Me.lsidetextInp.Name = "lsidetextInp"
        Me.lsidetextInp.Size = New System.Drawing.Size(134, 21)
        Me.lsidetextInp.TabIndex = 1922
        Me.ToolTip2.SetToolTip(Me.lsidetextInp, "Entrar el Texto a Cambiar para el Controlador General.")
        '
        'ExternalTextPopOut
        '
        Me.ExternalTextPopOut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternalTextPopOut.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ExternalTextPopOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExternalTextPopOut.ForeColor = System.Drawing.Color.Black
        Me.ExternalTextPopOut.Location = New System.Drawing.Point(450, 39)
        Me.ExternalTextPopOut.Name = "ExternalTextPopOut"
        Me.ExternalTextPopOut.Size = New System.Drawing.Size(134, 21)
        Me.ExternalTextPopOut.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.ExternalTextPopOut, "Enter Text for Pop Out External Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto para el Text Externo Sa" & _
                "ltante añadido.")
        '
        'ExtText2FontSize
        '
        Me.ExtText2FontSize.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtText2FontSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtText2FontSize.FlatAppearance.BorderSize = 0
        Me.ExtText2FontSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtText2FontSize.Image = My.Resources.Resources.font
        Me.ExtText2FontSize.Location = New System.Drawing.Point(652, 41)
        Me.ExtText2FontSize.Name = "ExtText2FontSize"
        Me.ExtText2FontSize.Size = New System.Drawing.Size(18, 18)
        Me.ExtText2FontSize.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.ExtText2FontSize, "Tamaño y Estilo de la Letra.")
        Me.ExtText2FontSize.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(647, 5)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 26)
        Me.Label68.TabIndex = 1929
        Me.Label68.Text = "Text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Font"
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(713, 5)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 26)
        Me.Label69.TabIndex = 1930
        Me.Label69.Text = "Text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(769, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 26)
        Me.Label72.TabIndex = 1931
        Me.Label72.Text = "Background" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        '
        'ExtText2Color
        '
        Me.ExtText2Color.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtText2Color.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtText2Color.FlatAppearance.BorderSize = 0
        Me.ExtText2Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtText2Color.Image = My.Resources.Resources.palette
        Me.ExtText2Color.Location = New System.Drawing.Point(699, 39)
        Me.ExtText2Color.Name = "ExtText2Color"
        Me.ExtText2Color.Size = New System.Drawing.Size(61, 22)
        Me.ExtText2Color.TabIndex = 1932
        Me.ToolTip2.SetToolTip(Me.ExtText2Color, "Color del Texto.")
        Me.ExtText2Color.UseVisualStyleBackColor = True
        '
        'ExtText2BackColor
        '
        Me.ExtText2BackColor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtText2BackColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtText2BackColor.FlatAppearance.BorderSize = 0
        Me.ExtText2BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtText2BackColor.Image = My.Resources.Resources.palette
        Me.ExtText2BackColor.Location = New System.Drawing.Point(791, 41)
        Me.ExtText2BackColor.Name = "ExtText2BackColor"
        Me.ExtText2BackColor.Size = New System.Drawing.Size(18, 18)
        Me.ExtText2BackColor.TabIndex = 1933
        Me.ToolTip2.SetToolTip(Me.ExtText2BackColor, "Color del Trasfondo del Texto.")
        Me.ExtText2BackColor.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(189, 11)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(81, 13)
        Me.Label73.TabIndex = 1934
        Me.Label73.Text = "Click to Change:"
        '
        'Label589
        '
        Me.Label589.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label589.AutoSize = True
        Me.Label589.Location = New System.Drawing.Point(378, 11)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(58, 13)
        Me.Label589.TabIndex = 1935
        Me.Label589.Text = "Write Text:"
        '
        'Label600
        '
        Me.Label600.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label600.AutoSize = True
        Me.Label600.Location = New System.Drawing.Point(378, 43)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(58, 13)
        Me.Label600.TabIndex = 1936
        Me.Label600.Text = "Write Text:"
        '
        'ExtTextScrollWTime
        '
        Me.ExtTextScrollWTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtTextScrollWTime.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ExtTextScrollWTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtTextScrollWTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtTextScrollWTime.Location = New System.Drawing.Point(392, 70)
        Me.ExtTextScrollWTime.Name = "ExtTextScrollWTime"
        Me.ExtTextScrollWTime.Size = New System.Drawing.Size(29, 20)
        Me.ExtTextScrollWTime.TabIndex = 1937
        Me.ExtTextScrollWTime.Text = "50"
        Me.ExtTextScrollWTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ExtTextScrollWTime, "Tiempo de Sequencia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Ancho del Texto.")
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.Black
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel18)
        Me.TabPage19.ForeColor = System.Drawing.Color.White
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(845, 108)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "Main Web Browser"
        Me.ToolTip1.SetToolTip(Me.TabPage19, "Configurar el Navegador Principal.")
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 6
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.27304!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.961751!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.57237!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.77523!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.23864!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.17898!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label683, 4, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label579, 4, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.WebNavgo, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.GotoWebPage, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label286, 2, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.ViewHideMainNav, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label585, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.ScreenBrowserCall, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.mainWebNavtxt, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.ResetWebnav, 5, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.ExtendWebColChk, 5, 1)
        Me.TableLayoutPanel18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(5, 10)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(837, 86)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'Label683
        '
        Me.Label683.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label683.AutoSize = True
        Me.Label683.BackColor = System.Drawing.Color.Transparent
        Me.Label683.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label683.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label683.Location = New System.Drawing.Point(541, 57)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(152, 13)
        Me.Label683.TabIndex = 1884
        Me.Label683.Text = ":Load Saved Web Page Address"
        '
        'Label579
        '
        Me.Label579.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label579.AutoSize = True
        Me.Label579.BackColor = System.Drawing.Color.Transparent
        Me.Label579.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label579.Location = New System.Drawing.Point(541, 15)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(157, 13)
        Me.Label579.TabIndex = 1668
        Me.Label579.Text = "Reset Main Web Navigator Page"
        '
        'WebNavgo
        '
        Me.WebNavgo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavgo.BackColor = System.Drawing.Color.Transparent
        Me.WebNavgo.BackgroundImage = My.Resources.Resources.page_save
        Me.WebNavgo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WebNavgo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebNavgo.FlatAppearance.BorderSize = 0
        Me.WebNavgo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavgo.Location = New System.Drawing.Point(507, 14)
        Me.WebNavgo.Name = "WebNavgo"
        Me.WebNavgo.Size = New System.Drawing.Size(13, 15)
        Me.WebNavgo.TabIndex = 1669
        Me.ToolTip2.SetToolTip(Me.WebNavgo, "Ir y Guardar Dirección Anotada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebNavgo.UseVisualStyleBackColor = False
        '
        'GotoWebPage
        '
        Me.GotoWebPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GotoWebPage.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage.BackgroundImage = My.Resources.Resources.page_white_world
        Me.GotoWebPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage.FlatAppearance.BorderSize = 0
        Me.GotoWebPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage.Location = New System.Drawing.Point(507, 56)
        Me.GotoWebPage.Name = "GotoWebPage"
        Me.GotoWebPage.Size = New System.Drawing.Size(13, 15)
        Me.GotoWebPage.TabIndex = 1705
    End Sub

End Class
