Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart60()
        Me.GroupBox56.Controls.Add(Me.Label273)
        Me.GroupBox56.Controls.Add(Me.TAdateBox10)
        Me.GroupBox56.Controls.Add(Me.TAactionsTbtn10)
        Me.GroupBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox56.ForeColor = System.Drawing.Color.White
        Me.GroupBox56.Location = New System.Drawing.Point(5, 92)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox56.TabIndex = 1539
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Function 10"
        '
        'TAinstTimePutter10
        '
        Me.TAinstTimePutter10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter10.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter10.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter10.Name = "TAinstTimePutter10"
        Me.TAinstTimePutter10.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter10.TabIndex = 1531
        Me.TAinstTimePutter10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter10, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter10
        '
        Me.TAinstdatePutter10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter10.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter10.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter10.Name = "TAinstdatePutter10"
        Me.TAinstdatePutter10.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter10.TabIndex = 1424
        Me.TAinstdatePutter10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter10, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label269.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.White
        Me.Label269.Location = New System.Drawing.Point(214, 19)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(35, 11)
        Me.Label269.TabIndex = 1530
        Me.Label269.Text = "Actions:"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label270.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label270.Location = New System.Drawing.Point(6, 18)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(56, 13)
        Me.Label270.TabIndex = 1478
        Me.Label270.Text = "Input date"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label271.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label271.Location = New System.Drawing.Point(109, 18)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(57, 13)
        Me.Label271.TabIndex = 1447
        Me.Label271.Text = "Input Time"
        '
        'TAtimeBox10
        '
        Me.TAtimeBox10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox10.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox10.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox10.Name = "TAtimeBox10"
        Me.TAtimeBox10.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox10.TabIndex = 1448
        Me.TAtimeBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox10
        '
        Me.TaTmeChckBox10.AutoSize = True
        Me.TaTmeChckBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox10.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox10.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox10.Name = "TaTmeChckBox10"
        Me.TaTmeChckBox10.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox10.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox10, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaTmeChckBox10.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox10
        '
        Me.TAOpTtimeBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox10.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox10.MaxLength = 2
        Me.TAOpTtimeBox10.Name = "TAOpTtimeBox10"
        Me.TAOpTtimeBox10.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox10.TabIndex = 1453
        Me.TAOpTtimeBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label272.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.White
        Me.Label272.Location = New System.Drawing.Point(66, 19)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(16, 11)
        Me.Label272.TabIndex = 1481
        Me.Label272.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox10
        '
        Me.TaDtChckBox10.AutoSize = True
        Me.TaDtChckBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox10.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox10.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox10.Name = "TaDtChckBox10"
        Me.TaDtChckBox10.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox10.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox10, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaDtChckBox10.UseVisualStyleBackColor = True
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label273.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.White
        Me.Label273.Location = New System.Drawing.Point(168, 19)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(16, 11)
        Me.Label273.TabIndex = 1457
        Me.Label273.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox10
        '
        Me.TAdateBox10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox10.ForeColor = System.Drawing.Color.White
        Me.TAdateBox10.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox10.Name = "TAdateBox10"
        Me.TAdateBox10.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox10.TabIndex = 1479
        Me.TAdateBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn10
        '
        Me.TAactionsTbtn10.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn10.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn10.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn10.Name = "TAactionsTbtn10"
        Me.TAactionsTbtn10.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn10.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn10, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn10.UseVisualStyleBackColor = False
        '
        'FunctionsSchedule
        '
        Me.FunctionsSchedule.BackColor = System.Drawing.Color.Black
        Me.FunctionsSchedule.Controls.Add(Me.Label690)
        Me.FunctionsSchedule.Controls.Add(Me.CurrentIndex1)
        Me.FunctionsSchedule.Controls.Add(Me.Label503)
        Me.FunctionsSchedule.Controls.Add(Me.CurrentFotoDisplaying)
        Me.FunctionsSchedule.Controls.Add(Me.TableLayoutPanel34)
        Me.FunctionsSchedule.Controls.Add(Me.TableLayoutPanel33)
        Me.FunctionsSchedule.Controls.Add(Me.TableLayoutPanel32)
        Me.FunctionsSchedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunctionsSchedule.ForeColor = System.Drawing.Color.White
        Me.FunctionsSchedule.Location = New System.Drawing.Point(4, 22)
        Me.FunctionsSchedule.Name = "FunctionsSchedule"
        Me.FunctionsSchedule.Padding = New System.Windows.Forms.Padding(3)
        Me.FunctionsSchedule.Size = New System.Drawing.Size(850, 328)
        Me.FunctionsSchedule.TabIndex = 0
        Me.FunctionsSchedule.Text = "Selections - Pictures - Index Actions I"
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(616, 298)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(119, 13)
        Me.Label690.TabIndex = 1615
        Me.Label690.Text = "Current Selection Index:"
        '
        'CurrentIndex1
        '
        Me.CurrentIndex1.BackColor = System.Drawing.SystemColors.Info
        Me.CurrentIndex1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentIndex1.Location = New System.Drawing.Point(740, 295)
        Me.CurrentIndex1.Name = "CurrentIndex1"
        Me.CurrentIndex1.Size = New System.Drawing.Size(100, 20)
        Me.CurrentIndex1.TabIndex = 1614
        Me.CurrentIndex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.CurrentIndex1, "El índice actual de la Selección.")
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(9, 297)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(133, 13)
        Me.Label503.TabIndex = 1613
        Me.Label503.Text = "Current Picture Displaying:"
        '
        'CurrentFotoDisplaying
        '
        Me.CurrentFotoDisplaying.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CurrentFotoDisplaying.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentFotoDisplaying.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentFotoDisplaying.Location = New System.Drawing.Point(149, 296)
        Me.CurrentFotoDisplaying.Name = "CurrentFotoDisplaying"
        Me.CurrentFotoDisplaying.ReadOnly = True
        Me.CurrentFotoDisplaying.Size = New System.Drawing.Size(458, 18)
        Me.CurrentFotoDisplaying.TabIndex = 1612
        Me.ToolTip2.SetToolTip(Me.CurrentFotoDisplaying, "Fotografía en la Vista al Momento.")
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel34.ColumnCount = 15
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.90783!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.79004!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.79004!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label104, 13, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label745, 12, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label748, 11, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label749, 10, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS8, 13, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label750, 9, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS7, 12, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label751, 8, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS6, 11, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label752, 7, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS5, 10, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label753, 6, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS4, 9, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label754, 4, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS3, 8, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label755, 0, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS2, 7, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label756, 4, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PlayerIS1, 6, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.actionsIbtn1, 2, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.IndexReprogramBtn, 2, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.IndexTransitSaver, 3, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.OPTIndexBox1, 1, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label136, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.indexBox1, 1, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.IndexChkActivateBox1, 4, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label499, 3, 0)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 3
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel34.TabIndex = 1611
        '
        'Label104
        '
        Me.Label104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(768, 8)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(10, 11)
        Me.Label104.TabIndex = 1609
        Me.Label104.Text = "8"
        '
        'Label745
        '
        Me.Label745.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.ForeColor = System.Drawing.Color.White
        Me.Label745.Location = New System.Drawing.Point(732, 8)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(10, 11)
        Me.Label745.TabIndex = 1610
        Me.Label745.Text = "7"
        '
        'Label748
        '
        Me.Label748.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label748.AutoSize = True
        Me.Label748.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label748.ForeColor = System.Drawing.Color.White
        Me.Label748.Location = New System.Drawing.Point(696, 8)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(10, 11)
        Me.Label748.TabIndex = 1611
        Me.Label748.Text = "6"
        '
        'Label749
        '
        Me.Label749.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.ForeColor = System.Drawing.Color.White
        Me.Label749.Location = New System.Drawing.Point(660, 8)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(10, 11)
        Me.Label749.TabIndex = 1612
        Me.Label749.Text = "5"
        '
        'PlayerIS8
        '
        Me.PlayerIS8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS8.AutoSize = True
        Me.PlayerIS8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS8.ForeColor = System.Drawing.Color.White
        Me.PlayerIS8.Location = New System.Drawing.Point(767, 35)
        Me.PlayerIS8.Name = "PlayerIS8"
        Me.PlayerIS8.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS8.TabIndex = 1595
        Me.ToolTip2.SetToolTip(Me.PlayerIS8, "Click to Select Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS8.UseVisualStyleBackColor = True
        '
        'Label750
        '
        Me.Label750.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label750.AutoSize = True
        Me.Label750.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.ForeColor = System.Drawing.Color.White
        Me.Label750.Location = New System.Drawing.Point(624, 8)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(10, 11)
        Me.Label750.TabIndex = 1613
        Me.Label750.Text = "4"
        '
        'PlayerIS7
        '
        Me.PlayerIS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS7.AutoSize = True
        Me.PlayerIS7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS7.ForeColor = System.Drawing.Color.White
        Me.PlayerIS7.Location = New System.Drawing.Point(731, 35)
        Me.PlayerIS7.Name = "PlayerIS7"
        Me.PlayerIS7.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS7.TabIndex = 1594
        Me.ToolTip2.SetToolTip(Me.PlayerIS7, "Click to Select Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS7.UseVisualStyleBackColor = True
        '
        'Label751
        '
        Me.Label751.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label751.AutoSize = True
        Me.Label751.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.ForeColor = System.Drawing.Color.White
        Me.Label751.Location = New System.Drawing.Point(588, 8)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(10, 11)
        Me.Label751.TabIndex = 1614
        Me.Label751.Text = "3"
        '
        'PlayerIS6
        '
        Me.PlayerIS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS6.AutoSize = True
        Me.PlayerIS6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS6.ForeColor = System.Drawing.Color.White
        Me.PlayerIS6.Location = New System.Drawing.Point(695, 35)
        Me.PlayerIS6.Name = "PlayerIS6"
        Me.PlayerIS6.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS6.TabIndex = 1593
        Me.ToolTip2.SetToolTip(Me.PlayerIS6, "Click to Select Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS6.UseVisualStyleBackColor = True
        '
        'Label752
        '
        Me.Label752.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label752.AutoSize = True
        Me.Label752.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.ForeColor = System.Drawing.Color.White
        Me.Label752.Location = New System.Drawing.Point(552, 8)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(10, 11)
        Me.Label752.TabIndex = 1615
        Me.Label752.Text = "2"
        '
        'PlayerIS5
        '
        Me.PlayerIS5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS5.AutoSize = True
        Me.PlayerIS5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS5.ForeColor = System.Drawing.Color.White
        Me.PlayerIS5.Location = New System.Drawing.Point(659, 35)
        Me.PlayerIS5.Name = "PlayerIS5"
        Me.PlayerIS5.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS5.TabIndex = 1592
        Me.ToolTip2.SetToolTip(Me.PlayerIS5, "Click to Select Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS5.UseVisualStyleBackColor = True
        '
        'Label753
        '
        Me.Label753.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label753.AutoSize = True
        Me.Label753.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label753.ForeColor = System.Drawing.Color.White
        Me.Label753.Location = New System.Drawing.Point(516, 8)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(10, 11)
        Me.Label753.TabIndex = 1616
        Me.Label753.Text = "1"
        '
        'PlayerIS4
        '
        Me.PlayerIS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS4.AutoSize = True
        Me.PlayerIS4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS4.ForeColor = System.Drawing.Color.White
        Me.PlayerIS4.Location = New System.Drawing.Point(623, 35)
        Me.PlayerIS4.Name = "PlayerIS4"
        Me.PlayerIS4.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS4.TabIndex = 1591
        Me.ToolTip2.SetToolTip(Me.PlayerIS4, "Click to Select Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS4.UseVisualStyleBackColor = True
        '
        'Label754
        '
        Me.Label754.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label754.AutoSize = True
        Me.Label754.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label754.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label754.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label754.Location = New System.Drawing.Point(392, 7)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(45, 13)
        Me.Label754.TabIndex = 1609
        Me.Label754.Text = "Players:"
        '
        'PlayerIS3
        '
        Me.PlayerIS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS3.AutoSize = True
        Me.PlayerIS3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS3.ForeColor = System.Drawing.Color.White
        Me.PlayerIS3.Location = New System.Drawing.Point(587, 35)
        Me.PlayerIS3.Name = "PlayerIS3"
        Me.PlayerIS3.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS3.TabIndex = 1590
        Me.ToolTip2.SetToolTip(Me.PlayerIS3, "Click to Select Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS3.UseVisualStyleBackColor = True
        '
        'Label755
        '
        Me.Label755.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label755.AutoSize = True
        Me.Label755.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label755.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label755.ForeColor = System.Drawing.Color.White
        Me.Label755.Location = New System.Drawing.Point(4, 62)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(86, 13)
        Me.Label755.TabIndex = 1569
        Me.Label755.Text = "Function Actions:"
        '
        'PlayerIS2
        '
        Me.PlayerIS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS2.AutoSize = True
        Me.PlayerIS2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS2.ForeColor = System.Drawing.Color.White
        Me.PlayerIS2.Location = New System.Drawing.Point(551, 35)
        Me.PlayerIS2.Name = "PlayerIS2"
        Me.PlayerIS2.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS2.TabIndex = 1589
        Me.ToolTip2.SetToolTip(Me.PlayerIS2, "Click to Select Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS2.UseVisualStyleBackColor = True
        '
        'Label756
        '
        Me.Label756.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label756.AutoSize = True
        Me.Label756.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label756.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label756.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label756.Location = New System.Drawing.Point(379, 34)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(71, 13)
        Me.Label756.TabIndex = 1547
        Me.Label756.Text = "Select Player:"
        '
        'PlayerIS1
        '
        Me.PlayerIS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS1.AutoSize = True
        Me.PlayerIS1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS1.ForeColor = System.Drawing.Color.White
        Me.PlayerIS1.Location = New System.Drawing.Point(515, 35)
        Me.PlayerIS1.Name = "PlayerIS1"
        Me.PlayerIS1.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS1.TabIndex = 1588
        Me.ToolTip2.SetToolTip(Me.PlayerIS1, "Click to Select Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS1.UseVisualStyleBackColor = True
        '
        'actionsIbtn1
        '
        Me.actionsIbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsIbtn1.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsIbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsIbtn1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsIbtn1.Image = My.Resources.Resources.bullet_add_1
        Me.actionsIbtn1.Location = New System.Drawing.Point(243, 60)
        Me.actionsIbtn1.Name = "actionsIbtn1"
        Me.actionsIbtn1.Size = New System.Drawing.Size(18, 18)
        Me.actionsIbtn1.TabIndex = 1527
        Me.ToolTip2.SetToolTip(Me.actionsIbtn1, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsIbtn1.UseVisualStyleBackColor = False
        '
        'IndexReprogramBtn
        '
        Me.IndexReprogramBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexReprogramBtn.BackColor = System.Drawing.Color.Black
        Me.IndexReprogramBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IndexReprogramBtn.Image = My.Resources.Resources.find
        Me.IndexReprogramBtn.Location = New System.Drawing.Point(243, 32)
        Me.IndexReprogramBtn.Name = "IndexReprogramBtn"
        Me.IndexReprogramBtn.Size = New System.Drawing.Size(18, 18)
        Me.IndexReprogramBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IndexReprogramBtn.TabIndex = 1525
        Me.IndexReprogramBtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.IndexReprogramBtn, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda.")
        '
        'IndexTransitSaver
        '
        Me.IndexTransitSaver.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexTransitSaver.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.IndexTransitSaver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IndexTransitSaver.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IndexTransitSaver.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndexTransitSaver.Location = New System.Drawing.Point(275, 32)
        Me.IndexTransitSaver.Name = "IndexTransitSaver"
        Me.IndexTransitSaver.Size = New System.Drawing.Size(83, 18)
        Me.IndexTransitSaver.TabIndex = 1512
        Me.ToolTip2.SetToolTip(Me.IndexTransitSaver, "Selección Encontrada.")
        '
        'OPTIndexBox1
        '
        Me.OPTIndexBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTIndexBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTIndexBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTIndexBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIndexBox1.Location = New System.Drawing.Point(179, 60)
        Me.OPTIndexBox1.MaxLength = 2
        Me.OPTIndexBox1.Name = "OPTIndexBox1"
        Me.OPTIndexBox1.Size = New System.Drawing.Size(19, 18)
        Me.OPTIndexBox1.TabIndex = 1472
        Me.OPTIndexBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTIndexBox1, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción.")
        '
        'Label136
        '
        Me.Label136.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label136.AutoSize = True
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label136.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label136.Location = New System.Drawing.Point(4, 34)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(72, 13)
        Me.Label136.TabIndex = 1469
        Me.Label136.Text = "Index search I"
        '
        'indexBox1
        '
        Me.indexBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.indexBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.indexBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.indexBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indexBox1.ForeColor = System.Drawing.Color.White
        Me.indexBox1.Location = New System.Drawing.Point(146, 31)
        Me.indexBox1.Name = "indexBox1"
        Me.indexBox1.Size = New System.Drawing.Size(85, 21)
        Me.indexBox1.TabIndex = 1470
        Me.indexBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.indexBox1, "Enter Index Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Indice.")
        '
        'IndexChkActivateBox1
        '
        Me.IndexChkActivateBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexChkActivateBox1.AutoSize = True
        Me.IndexChkActivateBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.IndexChkActivateBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndexChkActivateBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndexChkActivateBox1.ForeColor = System.Drawing.Color.White
        Me.IndexChkActivateBox1.Location = New System.Drawing.Point(366, 60)
        Me.IndexChkActivateBox1.Name = "IndexChkActivateBox1"
        Me.IndexChkActivateBox1.Size = New System.Drawing.Size(98, 17)
        Me.IndexChkActivateBox1.TabIndex = 1471
        Me.IndexChkActivateBox1.Text = "Activate Funtion"
        Me.ToolTip2.SetToolTip(Me.IndexChkActivateBox1, "Activar Función." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.IndexChkActivateBox1.UseVisualStyleBackColor = True
        '
        'Label499
        '
        Me.Label499.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(276, 7)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(81, 13)
        Me.Label499.TabIndex = 1617
        Me.Label499.Text = "Found Selection"
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel33.ColumnCount = 6
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.14923!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11077!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.350783!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.95999!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.61307!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.816153!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label743, 5, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label744, 4, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label746, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label747, 4, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.actionsSbtn1, 2, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.OPTSearchBox1, 1, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.SongBox1, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.SongTransitSaver, 3, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.ActionsSelLb, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.schkActivatebox1, 4, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.SongReprogramBtn, 2, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.PlayerSs1, 5, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label75, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.SelectionRunning, 5, 2)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(8, 6)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 3
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel33.TabIndex = 1610
        '
        'Label743
        '
        Me.Label743.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label743.AutoSize = True
        Me.Label743.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label743.ForeColor = System.Drawing.Color.White
        Me.Label743.Location = New System.Drawing.Point(789, 8)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(10, 11)
        Me.Label743.TabIndex = 1616
        Me.Label743.Text = "1"
        '
        'Label744
        '
        Me.Label744.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label744.AutoSize = True
        Me.Label744.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label744.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label744.Location = New System.Drawing.Point(675, 7)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(40, 13)
        Me.Label744.TabIndex = 1609
        Me.Label744.Text = "Player:"
        '
        'Label746
        '
        Me.Label746.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label746.AutoSize = True
        Me.Label746.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label746.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.ForeColor = System.Drawing.Color.White
        Me.Label746.Location = New System.Drawing.Point(4, 62)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(86, 13)
        Me.Label746.TabIndex = 1569
        Me.Label746.Text = "Function Actions:"
        '
        'Label747
        '
        Me.Label747.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label747.AutoSize = True
        Me.Label747.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label747.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label747.Location = New System.Drawing.Point(655, 34)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(79, 13)
        Me.Label747.TabIndex = 1547
        Me.Label747.Text = "Select Player 1:"
        '
        'actionsSbtn1
        '
        Me.actionsSbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsSbtn1.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsSbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsSbtn1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsSbtn1.Image = My.Resources.Resources.bullet_add_1
        Me.actionsSbtn1.Location = New System.Drawing.Point(243, 60)
        Me.actionsSbtn1.Name = "actionsSbtn1"
        Me.actionsSbtn1.Size = New System.Drawing.Size(18, 18)
        Me.actionsSbtn1.TabIndex = 1526
        Me.ToolTip2.SetToolTip(Me.actionsSbtn1, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsSbtn1.UseVisualStyleBackColor = False
        '
        'OPTSearchBox1
        '
        Me.OPTSearchBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTSearchBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTSearchBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTSearchBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTSearchBox1.Location = New System.Drawing.Point(179, 60)
        Me.OPTSearchBox1.MaxLength = 2
        Me.OPTSearchBox1.Name = "OPTSearchBox1"
        Me.OPTSearchBox1.Size = New System.Drawing.Size(19, 18)
        Me.OPTSearchBox1.TabIndex = 1386
        Me.OPTSearchBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTSearchBox1, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción.")
        '
        'SongBox1
        '
        Me.SongBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SongBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SongBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SongBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SongBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongBox1.ForeColor = System.Drawing.Color.White
        Me.SongBox1.Location = New System.Drawing.Point(146, 31)
        Me.SongBox1.Name = "SongBox1"
        Me.SongBox1.Size = New System.Drawing.Size(85, 21)
        Me.SongBox1.TabIndex = 1164
        Me.SongBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.SongBox1, "Enter Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección a Buscar.")
        '
        'SongTransitSaver
        '
        Me.SongTransitSaver.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongTransitSaver.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SongTransitSaver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SongTransitSaver.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SongTransitSaver.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongTransitSaver.Location = New System.Drawing.Point(274, 32)
        Me.SongTransitSaver.Name = "SongTransitSaver"
        Me.SongTransitSaver.Size = New System.Drawing.Size(357, 18)
        Me.SongTransitSaver.TabIndex = 1496
        Me.ToolTip2.SetToolTip(Me.SongTransitSaver, "Selección Encontrada.")
        '
        'ActionsSelLb
        '
        Me.ActionsSelLb.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActionsSelLb.AutoSize = True
        Me.ActionsSelLb.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActionsSelLb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionsSelLb.ForeColor = System.Drawing.Color.Gainsboro
        Me.ActionsSelLb.Location = New System.Drawing.Point(4, 34)
        Me.ActionsSelLb.Name = "ActionsSelLb"
        Me.ActionsSelLb.Size = New System.Drawing.Size(84, 13)
        Me.ActionsSelLb.TabIndex = 1163
        Me.ActionsSelLb.Text = "Selection Search"
        '
        'schkActivatebox1
        '
        Me.schkActivatebox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.schkActivatebox1.AutoSize = True
        Me.schkActivatebox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.schkActivatebox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.schkActivatebox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schkActivatebox1.ForeColor = System.Drawing.Color.White
        Me.schkActivatebox1.Location = New System.Drawing.Point(646, 60)
        Me.schkActivatebox1.Name = "schkActivatebox1"
        Me.schkActivatebox1.Size = New System.Drawing.Size(98, 17)
        Me.schkActivatebox1.TabIndex = 1385
        Me.schkActivatebox1.Text = "Activate Funtion"
        Me.ToolTip2.SetToolTip(Me.schkActivatebox1, "Activar Función.")
        Me.schkActivatebox1.UseVisualStyleBackColor = True
        '
        'SongReprogramBtn
        '
        Me.SongReprogramBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongReprogramBtn.BackColor = System.Drawing.Color.Black
        Me.SongReprogramBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SongReprogramBtn.Image = My.Resources.Resources.find
        Me.SongReprogramBtn.Location = New System.Drawing.Point(243, 32)
        Me.SongReprogramBtn.Name = "SongReprogramBtn"
        Me.SongReprogramBtn.Size = New System.Drawing.Size(18, 18)
        Me.SongReprogramBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SongReprogramBtn.TabIndex = 1521
        Me.SongReprogramBtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SongReprogramBtn, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rem" & _
        "ember to Select Player 1 and Activate Funtion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Recuerde Seleccionar Reproductor 1 y Activar Función.")
        '
        'PlayerSs1
        '
        Me.PlayerSs1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs1.AutoSize = True
        Me.PlayerSs1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerSs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs1.ForeColor = System.Drawing.Color.White
        Me.PlayerSs1.Location = New System.Drawing.Point(788, 35)
        Me.PlayerSs1.Name = "PlayerSs1"
        Me.PlayerSs1.Size = New System.Drawing.Size(12, 11)
        Me.PlayerSs1.TabIndex = 1572
        Me.ToolTip2.SetToolTip(Me.PlayerSs1, "Select to Search on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para hacer la búsqueda en el Reproductor 1.")
        Me.PlayerSs1.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(412, 7)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(81, 13)
        Me.Label75.TabIndex = 1617
        Me.Label75.Text = "Found Selection"
        '
        'SelectionRunning
        '
        Me.SelectionRunning.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionRunning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionRunning.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionRunning.Location = New System.Drawing.Point(782, 58)
        Me.SelectionRunning.Name = "SelectionRunning"
        Me.SelectionRunning.ReadOnly = True
        Me.SelectionRunning.Size = New System.Drawing.Size(24, 21)
        Me.SelectionRunning.TabIndex = 1618
        Me.ToolTip2.SetToolTip(Me.SelectionRunning, "Found Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información Encontrada.")
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel32.ColumnCount = 15
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.90868!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78919!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.959779!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78919!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
    End Sub

End Class
