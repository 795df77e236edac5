Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart62()
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.347867!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.96177!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.61038!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.816509!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label711, 5, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label714, 4, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label717, 4, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label106, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label108, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.schkActivatebox2, 4, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.SongBox2, 1, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.actionsSbtn2, 2, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.SongTransitSaver2, 3, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.OPTSearchBox2, 1, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.SongReprogramBtn2, 2, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.PlayerSF1b, 5, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label504, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.SelectionRunDummy, 5, 2)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(8, 6)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 3
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel30.TabIndex = 1609
        '
        'Label711
        '
        Me.Label711.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label711.AutoSize = True
        Me.Label711.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label711.ForeColor = System.Drawing.Color.White
        Me.Label711.Location = New System.Drawing.Point(789, 8)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(10, 11)
        Me.Label711.TabIndex = 1616
        Me.Label711.Text = "1"
        '
        'Label714
        '
        Me.Label714.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label714.AutoSize = True
        Me.Label714.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label714.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label714.Location = New System.Drawing.Point(675, 7)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(40, 13)
        Me.Label714.TabIndex = 1609
        Me.Label714.Text = "Player:"
        '
        'Label717
        '
        Me.Label717.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label717.AutoSize = True
        Me.Label717.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label717.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label717.Location = New System.Drawing.Point(655, 34)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(79, 13)
        Me.Label717.TabIndex = 1547
        Me.Label717.Text = "Select Player 1:"
        '
        'Label106
        '
        Me.Label106.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label106.AutoSize = True
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label106.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label106.Location = New System.Drawing.Point(4, 34)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(92, 13)
        Me.Label106.TabIndex = 1564
        Me.Label106.Text = "Selection Search II"
        '
        'Label108
        '
        Me.Label108.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label108.AutoSize = True
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label108.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(4, 62)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(86, 13)
        Me.Label108.TabIndex = 1565
        Me.Label108.Text = "Function Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'schkActivatebox2
        '
        Me.schkActivatebox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.schkActivatebox2.AutoSize = True
        Me.schkActivatebox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.schkActivatebox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.schkActivatebox2.ForeColor = System.Drawing.Color.White
        Me.schkActivatebox2.Location = New System.Drawing.Point(646, 60)
        Me.schkActivatebox2.Name = "schkActivatebox2"
        Me.schkActivatebox2.Size = New System.Drawing.Size(98, 17)
        Me.schkActivatebox2.TabIndex = 1497
        Me.schkActivatebox2.Text = "Activate Funtion"
        Me.ToolTip2.SetToolTip(Me.schkActivatebox2, "Activar Función.")
        Me.schkActivatebox2.UseVisualStyleBackColor = True
        '
        'SongBox2
        '
        Me.SongBox2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SongBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SongBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SongBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SongBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongBox2.Location = New System.Drawing.Point(146, 31)
        Me.SongBox2.Name = "SongBox2"
        Me.SongBox2.Size = New System.Drawing.Size(85, 21)
        Me.SongBox2.TabIndex = 1560
        Me.SongBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.SongBox2, "Enter Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección a Buscar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'actionsSbtn2
        '
        Me.actionsSbtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsSbtn2.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsSbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsSbtn2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsSbtn2.Image = My.Resources.Resources.bullet_add_1
        Me.actionsSbtn2.Location = New System.Drawing.Point(243, 60)
        Me.actionsSbtn2.Name = "actionsSbtn2"
        Me.actionsSbtn2.Size = New System.Drawing.Size(18, 18)
        Me.actionsSbtn2.TabIndex = 1562
        Me.ToolTip2.SetToolTip(Me.actionsSbtn2, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsSbtn2.UseVisualStyleBackColor = False
        '
        'SongTransitSaver2
        '
        Me.SongTransitSaver2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SongTransitSaver2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SongTransitSaver2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SongTransitSaver2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongTransitSaver2.Location = New System.Drawing.Point(274, 32)
        Me.SongTransitSaver2.Name = "SongTransitSaver2"
        Me.SongTransitSaver2.Size = New System.Drawing.Size(357, 18)
        Me.SongTransitSaver2.TabIndex = 1500
        '
        'OPTSearchBox2
        '
        Me.OPTSearchBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTSearchBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTSearchBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTSearchBox2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTSearchBox2.Location = New System.Drawing.Point(179, 60)
        Me.OPTSearchBox2.MaxLength = 2
        Me.OPTSearchBox2.Name = "OPTSearchBox2"
        Me.OPTSearchBox2.Size = New System.Drawing.Size(19, 18)
        Me.OPTSearchBox2.TabIndex = 1561
        Me.OPTSearchBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTSearchBox2, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SongReprogramBtn2
        '
        Me.SongReprogramBtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongReprogramBtn2.BackColor = System.Drawing.Color.Black
        Me.SongReprogramBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SongReprogramBtn2.Image = My.Resources.Resources.find
        Me.SongReprogramBtn2.Location = New System.Drawing.Point(243, 32)
        Me.SongReprogramBtn2.Name = "SongReprogramBtn2"
        Me.SongReprogramBtn2.Size = New System.Drawing.Size(18, 18)
        Me.SongReprogramBtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SongReprogramBtn2.TabIndex = 1550
        Me.SongReprogramBtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SongReprogramBtn2, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remember to Select Player 1 and Activate Funtion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Recuerde Seleccionar Reproductor 1 y Activar Función." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerSF1b
        '
        Me.PlayerSF1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF1b.AutoSize = True
        Me.PlayerSF1b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF1b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerSF1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF1b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF1b.Location = New System.Drawing.Point(788, 35)
        Me.PlayerSF1b.Name = "PlayerSF1b"
        Me.PlayerSF1b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerSF1b.TabIndex = 1580
        Me.ToolTip2.SetToolTip(Me.PlayerSF1b, "Select to Search on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para hacer la búsqueda en el Reproductor 1.")
        Me.PlayerSF1b.UseVisualStyleBackColor = True
        '
        'Label504
        '
        Me.Label504.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(412, 7)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(81, 13)
        Me.Label504.TabIndex = 1617
        Me.Label504.Text = "Found Selection"
        '
        'SelectionRunDummy
        '
        Me.SelectionRunDummy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionRunDummy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionRunDummy.Location = New System.Drawing.Point(782, 58)
        Me.SelectionRunDummy.Name = "SelectionRunDummy"
        Me.SelectionRunDummy.ReadOnly = True
        Me.SelectionRunDummy.Size = New System.Drawing.Size(24, 21)
        Me.SelectionRunDummy.TabIndex = 1618
        Me.ToolTip2.SetToolTip(Me.SelectionRunDummy, "Found Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información Encontrada.")
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel29.ColumnCount = 15
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.90005!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78361!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78361!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.957521!))
        Me.TableLayoutPanel29.Controls.Add(Me.Label185, 13, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label190, 12, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label208, 11, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label209, 10, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label213, 9, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label212, 8, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label211, 7, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label210, 6, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label99, 4, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label103, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.fotoBox2, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS8b, 13, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS7b, 12, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS6b, 11, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS1b, 6, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS5b, 10, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS2b, 7, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS4b, 9, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PlayerFS3b, 8, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PictureTransitSaver2, 3, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.PchkActivatebox2, 4, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.PictureReprogramBtn2, 2, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label110, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.actionsPbtn2, 2, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.OPTPicBox2, 1, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.Label118, 4, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label563, 3, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.SearchPicbox2, 14, 1)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(8, 102)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 3
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel29.TabIndex = 1608
        '
        'Label185
        '
        Me.Label185.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(768, 8)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(10, 11)
        Me.Label185.TabIndex = 1609
        Me.Label185.Text = "8"
        '
        'Label190
        '
        Me.Label190.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.White
        Me.Label190.Location = New System.Drawing.Point(732, 8)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(10, 11)
        Me.Label190.TabIndex = 1610
        Me.Label190.Text = "7"
        '
        'Label208
        '
        Me.Label208.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(696, 8)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(10, 11)
        Me.Label208.TabIndex = 1611
        Me.Label208.Text = "6"
        '
        'Label209
        '
        Me.Label209.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.White
        Me.Label209.Location = New System.Drawing.Point(660, 8)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(10, 11)
        Me.Label209.TabIndex = 1612
        Me.Label209.Text = "5"
        '
        'Label213
        '
        Me.Label213.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(624, 8)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(10, 11)
        Me.Label213.TabIndex = 1613
        Me.Label213.Text = "4"
        '
        'Label212
        '
        Me.Label212.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(588, 8)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(10, 11)
        Me.Label212.TabIndex = 1614
        Me.Label212.Text = "3"
        '
        'Label211
        '
        Me.Label211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(552, 8)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(10, 11)
        Me.Label211.TabIndex = 1615
        Me.Label211.Text = "2"
        '
        'Label210
        '
        Me.Label210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(516, 8)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(10, 11)
        Me.Label210.TabIndex = 1616
        Me.Label210.Text = "1"
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.AutoSize = True
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label99.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label99.Location = New System.Drawing.Point(376, 7)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(78, 13)
        Me.Label99.TabIndex = 1609
        Me.Label99.Text = "Picture Screen:"
        '
        'Label103
        '
        Me.Label103.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label103.AutoSize = True
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label103.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label103.Location = New System.Drawing.Point(4, 34)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(83, 13)
        Me.Label103.TabIndex = 1568
        Me.Label103.Text = "Search Picture II"
        '
        'fotoBox2
        '
        Me.fotoBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.fotoBox2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.fotoBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fotoBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fotoBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fotoBox2.Location = New System.Drawing.Point(146, 31)
        Me.fotoBox2.Name = "fotoBox2"
        Me.fotoBox2.Size = New System.Drawing.Size(85, 21)
        Me.fotoBox2.TabIndex = 1607
        Me.fotoBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.fotoBox2, "Enter Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección a Buscar.")
        '
        'PlayerFS8b
        '
        Me.PlayerFS8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS8b.AutoSize = True
        Me.PlayerFS8b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS8b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS8b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS8b.Location = New System.Drawing.Point(767, 35)
        Me.PlayerFS8b.Name = "PlayerFS8b"
        Me.PlayerFS8b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS8b.TabIndex = 1605
        Me.ToolTip2.SetToolTip(Me.PlayerFS8b, "Click to Select Screen 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 8." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS8b.UseVisualStyleBackColor = True
        '
        'PlayerFS7b
        '
        Me.PlayerFS7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS7b.AutoSize = True
        Me.PlayerFS7b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS7b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS7b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS7b.Location = New System.Drawing.Point(731, 35)
        Me.PlayerFS7b.Name = "PlayerFS7b"
        Me.PlayerFS7b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS7b.TabIndex = 1604
        Me.ToolTip2.SetToolTip(Me.PlayerFS7b, "Click to Select Screen 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 7." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS7b.UseVisualStyleBackColor = True
        '
        'PlayerFS6b
        '
        Me.PlayerFS6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS6b.AutoSize = True
        Me.PlayerFS6b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS6b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS6b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS6b.Location = New System.Drawing.Point(695, 35)
        Me.PlayerFS6b.Name = "PlayerFS6b"
        Me.PlayerFS6b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS6b.TabIndex = 1603
        Me.ToolTip2.SetToolTip(Me.PlayerFS6b, "Click to Select Screen 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 6." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS6b.UseVisualStyleBackColor = True
        '
        'PlayerFS1b
        '
        Me.PlayerFS1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS1b.AutoSize = True
        Me.PlayerFS1b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS1b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS1b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS1b.Location = New System.Drawing.Point(515, 35)
        Me.PlayerFS1b.Name = "PlayerFS1b"
        Me.PlayerFS1b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS1b.TabIndex = 1598
        Me.ToolTip2.SetToolTip(Me.PlayerFS1b, "Click to Select Screen 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 1." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS1b.UseVisualStyleBackColor = True
        '
        'PlayerFS5b
        '
        Me.PlayerFS5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS5b.AutoSize = True
        Me.PlayerFS5b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS5b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS5b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS5b.Location = New System.Drawing.Point(659, 35)
        Me.PlayerFS5b.Name = "PlayerFS5b"
        Me.PlayerFS5b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS5b.TabIndex = 1602
        Me.ToolTip2.SetToolTip(Me.PlayerFS5b, "Click to Select Screen 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 5." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS5b.UseVisualStyleBackColor = True
        '
        'PlayerFS2b
        '
        Me.PlayerFS2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS2b.AutoSize = True
        Me.PlayerFS2b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS2b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS2b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS2b.Location = New System.Drawing.Point(551, 35)
        Me.PlayerFS2b.Name = "PlayerFS2b"
        Me.PlayerFS2b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS2b.TabIndex = 1599
        Me.ToolTip2.SetToolTip(Me.PlayerFS2b, "Click to Select Screen 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 2." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS2b.UseVisualStyleBackColor = True
        '
        'PlayerFS4b
        '
        Me.PlayerFS4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS4b.AutoSize = True
        Me.PlayerFS4b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS4b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS4b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS4b.Location = New System.Drawing.Point(623, 35)
        Me.PlayerFS4b.Name = "PlayerFS4b"
        Me.PlayerFS4b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS4b.TabIndex = 1601
        Me.ToolTip2.SetToolTip(Me.PlayerFS4b, "Click to Select Screen 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 4." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS4b.UseVisualStyleBackColor = True
        '
        'PlayerFS3b
        '
        Me.PlayerFS3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS3b.AutoSize = True
        Me.PlayerFS3b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS3b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS3b.ForeColor = System.Drawing.Color.White
        Me.PlayerFS3b.Location = New System.Drawing.Point(587, 35)
        Me.PlayerFS3b.Name = "PlayerFS3b"
        Me.PlayerFS3b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS3b.TabIndex = 1600
        Me.ToolTip2.SetToolTip(Me.PlayerFS3b, "Click to Select Screen 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantalla 3." & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerFS3b.UseVisualStyleBackColor = True
        '
        'PictureTransitSaver2
        '
        Me.PictureTransitSaver2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureTransitSaver2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureTransitSaver2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureTransitSaver2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureTransitSaver2.Location = New System.Drawing.Point(275, 32)
        Me.PictureTransitSaver2.Name = "PictureTransitSaver2"
        Me.PictureTransitSaver2.Size = New System.Drawing.Size(83, 18)
        Me.PictureTransitSaver2.TabIndex = 1508
        Me.PictureTransitSaver2.Text = "Search Result"
        '
        'PchkActivatebox2
        '
        Me.PchkActivatebox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PchkActivatebox2.AutoSize = True
        Me.PchkActivatebox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PchkActivatebox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PchkActivatebox2.ForeColor = System.Drawing.Color.White
        Me.PchkActivatebox2.Location = New System.Drawing.Point(366, 60)
        Me.PchkActivatebox2.Name = "PchkActivatebox2"
        Me.PchkActivatebox2.Size = New System.Drawing.Size(98, 17)
        Me.PchkActivatebox2.TabIndex = 1505
        Me.PchkActivatebox2.Text = "Activate Funtion"
        Me.PchkActivatebox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.PchkActivatebox2, "Activar Función.")
        Me.PchkActivatebox2.UseVisualStyleBackColor = True
        '
        'PictureReprogramBtn2
        '
        Me.PictureReprogramBtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureReprogramBtn2.BackColor = System.Drawing.Color.Black
        Me.PictureReprogramBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureReprogramBtn2.Image = My.Resources.Resources.magnifier
        Me.PictureReprogramBtn2.Location = New System.Drawing.Point(243, 32)
        Me.PictureReprogramBtn2.Name = "PictureReprogramBtn2"
        Me.PictureReprogramBtn2.Size = New System.Drawing.Size(18, 18)
        Me.PictureReprogramBtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureReprogramBtn2.TabIndex = 1548
        Me.PictureReprogramBtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureReprogramBtn2, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda.")
        '
        'Label110
        '
        Me.Label110.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label110.AutoSize = True
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label110.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(4, 62)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(86, 13)
        Me.Label110.TabIndex = 1569
        Me.Label110.Text = "Function Actions:"
        '
        'actionsPbtn2
        '
        Me.actionsPbtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsPbtn2.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsPbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsPbtn2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsPbtn2.Image = My.Resources.Resources.bullet_add_1
        Me.actionsPbtn2.Location = New System.Drawing.Point(243, 60)
        Me.actionsPbtn2.Name = "actionsPbtn2"
        Me.actionsPbtn2.Size = New System.Drawing.Size(18, 18)
        Me.actionsPbtn2.TabIndex = 1567
        Me.ToolTip2.SetToolTip(Me.actionsPbtn2, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsPbtn2.UseVisualStyleBackColor = False
        '
        'OPTPicBox2
        '
        Me.OPTPicBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTPicBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTPicBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTPicBox2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTPicBox2.Location = New System.Drawing.Point(179, 60)
        Me.OPTPicBox2.MaxLength = 2
        Me.OPTPicBox2.Name = "OPTPicBox2"
        Me.OPTPicBox2.Size = New System.Drawing.Size(19, 18)
        Me.OPTPicBox2.TabIndex = 1566
        Me.OPTPicBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTPicBox2, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label118
        '
        Me.Label118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label118.AutoSize = True
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label118.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label118.Location = New System.Drawing.Point(378, 34)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(73, 13)
        Me.Label118.TabIndex = 1547
        Me.Label118.Text = "Select Screen:"
        '
        'Label563
        '
        Me.Label563.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label563.AutoSize = True
        Me.Label563.Location = New System.Drawing.Point(276, 7)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(81, 13)
        Me.Label563.TabIndex = 1617
        Me.Label563.Text = "Found Selection"
        '
        'SearchPicbox2
        '
        Me.SearchPicbox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicbox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPicbox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.SearchPicbox2.Location = New System.Drawing.Point(795, 31)
        Me.SearchPicbox2.Name = "SearchPicbox2"
        Me.SearchPicbox2.Size = New System.Drawing.Size(33, 20)
        Me.SearchPicbox2.TabIndex = 1618
        Me.SearchPicbox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SearchPicbox2, "Searched Picture Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avance de la fotografía Buscada.")
        '
        'InstantSearch
        '
        Me.InstantSearch.BackColor = System.Drawing.Color.Black
        Me.InstantSearch.Controls.Add(Me.Label113)
        Me.InstantSearch.Controls.Add(Me.PictureFound)
        Me.InstantSearch.Controls.Add(Me.TableLayoutPanel35)
        Me.InstantSearch.Controls.Add(Me.TableLayoutPanel28)
        Me.InstantSearch.Controls.Add(Me.TableLayoutPanel27)
        Me.InstantSearch.Controls.Add(Me.TableLayoutPanel26)
        Me.InstantSearch.ForeColor = System.Drawing.Color.White
        Me.InstantSearch.Location = New System.Drawing.Point(4, 22)
        Me.InstantSearch.Name = "InstantSearch"
        Me.InstantSearch.Size = New System.Drawing.Size(850, 328)
        Me.InstantSearch.TabIndex = 2
        Me.InstantSearch.Text = "Instant Actions"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(9, 297)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(88, 17)
        Me.Label113.TabIndex = 1615
        Me.Label113.Text = "Picture Found:"
        '
        'PictureFound
        '
        Me.PictureFound.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureFound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureFound.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureFound.Location = New System.Drawing.Point(239, 296)
        Me.PictureFound.Name = "PictureFound"
        Me.PictureFound.Size = New System.Drawing.Size(602, 18)
        Me.PictureFound.TabIndex = 1612
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel35.ColumnCount = 11
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.58173!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.75318!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel35.Controls.Add(Me.Label112, 10, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label116, 9, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label757, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT8, 10, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstaTextBox, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.Label758, 8, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label759, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label760, 7, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label761, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT7, 9, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.Label762, 6, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label763, 4, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label764, 5, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT1, 3, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT6, 8, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT2, 4, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT3, 5, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT5, 7, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.InstT4, 6, 1)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(8, 234)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 2
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(833, 53)
        Me.TableLayoutPanel35.TabIndex = 1536
        '
        'Label112
        '
        Me.Label112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(802, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(10, 11)
        Me.Label112.TabIndex = 1539
        Me.Label112.Text = "8"
        '
        'Label116
        '
        Me.Label116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(754, 3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(10, 11)
        Me.Label116.TabIndex = 1538
        Me.Label116.Text = "7"
        '
        'Label757
        '
        Me.Label757.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label757.AutoSize = True
        Me.Label757.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label757.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label757.ForeColor = System.Drawing.Color.White
        Me.Label757.Location = New System.Drawing.Point(4, 27)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(173, 14)
        Me.Label757.TabIndex = 1446
        Me.Label757.Text = "Change Moving Texts Instantly:"
        Me.ToolTip2.SetToolTip(Me.Label757, "Cambiar Textos en Movimiento.")
        '
        'InstT8
        '
        Me.InstT8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT8.BackColor = System.Drawing.Color.Transparent
        Me.InstT8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT8.Image = My.Resources.Resources.edit
        Me.InstT8.Location = New System.Drawing.Point(801, 27)
        Me.InstT8.Name = "InstT8"
        Me.InstT8.Size = New System.Drawing.Size(13, 15)
        Me.InstT8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT8.TabIndex = 1468
        Me.InstT8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT8, "Change Moving Text 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 8 en Movimiento.")
        '
        'InstaTextBox
        '
        Me.InstaTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstaTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.InstaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InstaTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstaTextBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstaTextBox.Location = New System.Drawing.Point(231, 24)
        Me.InstaTextBox.Name = "InstaTextBox"
        Me.InstaTextBox.Size = New System.Drawing.Size(180, 21)
        Me.InstaTextBox.TabIndex = 1449
        Me.InstaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.InstaTextBox, "Enter Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto.")
        '
        'Label758
        '
        Me.Label758.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label758.AutoSize = True
        Me.Label758.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label758.ForeColor = System.Drawing.Color.White
        Me.Label758.Location = New System.Drawing.Point(708, 3)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(10, 11)
        Me.Label758.TabIndex = 1537
        Me.Label758.Text = "6"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label759.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label759.Location = New System.Drawing.Point(231, 1)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(122, 13)
        Me.Label759.TabIndex = 1532
        Me.Label759.Text = "Pop Out Texts To Change:"
        Me.ToolTip2.SetToolTip(Me.Label759, "Cambios de Texto Instantáneamente.")
        '
        'Label760
        '
        Me.Label760.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label760.AutoSize = True
        Me.Label760.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label760.ForeColor = System.Drawing.Color.White
        Me.Label760.Location = New System.Drawing.Point(662, 3)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(10, 11)
        Me.Label760.TabIndex = 1536
        Me.Label760.Text = "5"
        '
        'Label761
        '
        Me.Label761.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label761.AutoSize = True
        Me.Label761.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label761.ForeColor = System.Drawing.Color.White
        Me.Label761.Location = New System.Drawing.Point(478, 3)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(10, 11)
        Me.Label761.TabIndex = 1532
        Me.Label761.Text = "1"
        '
        'InstT7
        '
        Me.InstT7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT7.BackColor = System.Drawing.Color.Transparent
        Me.InstT7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT7.Image = My.Resources.Resources.edit
        Me.InstT7.Location = New System.Drawing.Point(753, 27)
        Me.InstT7.Name = "InstT7"
        Me.InstT7.Size = New System.Drawing.Size(13, 15)
        Me.InstT7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT7.TabIndex = 1467
        Me.InstT7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT7, "Change Moving Text 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 7 en Movimiento.")
        '
        'Label762
        '
        Me.Label762.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.ForeColor = System.Drawing.Color.White
        Me.Label762.Location = New System.Drawing.Point(616, 3)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(10, 11)
        Me.Label762.TabIndex = 1535
        Me.Label762.Text = "4"
        '
        'Label763
        '
        Me.Label763.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label763.AutoSize = True
        Me.Label763.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.ForeColor = System.Drawing.Color.White
        Me.Label763.Location = New System.Drawing.Point(524, 3)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(10, 11)
        Me.Label763.TabIndex = 1533
        Me.Label763.Text = "2"
        '
        'Label764
        '
        Me.Label764.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label764.AutoSize = True
        Me.Label764.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label764.ForeColor = System.Drawing.Color.White
        Me.Label764.Location = New System.Drawing.Point(570, 3)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(10, 11)
        Me.Label764.TabIndex = 1534
        Me.Label764.Text = "3"
        '
        'InstT1
        '
        Me.InstT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT1.BackColor = System.Drawing.Color.Transparent
        Me.InstT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT1.Image = My.Resources.Resources.edit
        Me.InstT1.Location = New System.Drawing.Point(477, 27)
        Me.InstT1.Name = "InstT1"
        Me.InstT1.Size = New System.Drawing.Size(13, 15)
        Me.InstT1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT1.TabIndex = 1223
        Me.InstT1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT1, "Change Moving Text 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 1 en Movimiento.")
    End Sub

End Class
