Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart57()
        '
        'Label107
        '
        Me.Label107.TabIndex = 1478
        Me.Label107.Text = "Input date"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label111.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label111.Location = New System.Drawing.Point(109, 18)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(57, 13)
        Me.Label111.TabIndex = 1447
        Me.Label111.Text = "Input Time"
        '
        'TAtimeBox1
        '
        Me.TAtimeBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox1.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox1.Name = "TAtimeBox1"
        Me.TAtimeBox1.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox1.TabIndex = 1448
        Me.TAtimeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox1
        '
        Me.TaTmeChckBox1.AutoSize = True
        Me.TaTmeChckBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox1.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox1.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox1.Name = "TaTmeChckBox1"
        Me.TaTmeChckBox1.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox1.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox1, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaTmeChckBox1.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox1
        '
        Me.TAOpTtimeBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox1.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox1.MaxLength = 2
        Me.TAOpTtimeBox1.Name = "TAOpTtimeBox1"
        Me.TAOpTtimeBox1.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox1.TabIndex = 1453
        Me.TAOpTtimeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label227.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(66, 19)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(16, 11)
        Me.Label227.TabIndex = 1481
        Me.Label227.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox1
        '
        Me.TaDtChckBox1.AutoSize = True
        Me.TaDtChckBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox1.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox1.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox1.Name = "TaDtChckBox1"
        Me.TaDtChckBox1.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox1.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox1, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaDtChckBox1.UseVisualStyleBackColor = True
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.White
        Me.Label228.Location = New System.Drawing.Point(168, 19)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(16, 11)
        Me.Label228.TabIndex = 1457
        Me.Label228.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox1
        '
        Me.TAdateBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox1.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox1.Name = "TAdateBox1"
        Me.TAdateBox1.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox1.TabIndex = 1479
        Me.TAdateBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn1
        '
        Me.TAactionsTbtn1.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn1.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn1.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn1.Name = "TAactionsTbtn1"
        Me.TAactionsTbtn1.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn1.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn1, "Action Options Menu." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn1.UseVisualStyleBackColor = False
        '
        'TimeActions2
        '
        Me.TimeActions2.BackColor = System.Drawing.Color.Black
        Me.TimeActions2.Controls.Add(Me.Button12)
        Me.TimeActions2.Controls.Add(Me.Button42)
        Me.TimeActions2.Controls.Add(Me.Button41)
        Me.TimeActions2.Controls.Add(Me.Label450)
        Me.TimeActions2.Controls.Add(Me.Label451)
        Me.TimeActions2.Controls.Add(Me.Label452)
        Me.TimeActions2.Controls.Add(Me.Label453)
        Me.TimeActions2.Controls.Add(Me.RemindMeTBoxTA8)
        Me.TimeActions2.Controls.Add(Me.Label448)
        Me.TimeActions2.Controls.Add(Me.Label449)
        Me.TimeActions2.Controls.Add(Me.txtUsernameTA8)
        Me.TimeActions2.Controls.Add(Me.RemindMeTBoxTA7)
        Me.TimeActions2.Controls.Add(Me.Label446)
        Me.TimeActions2.Controls.Add(Me.Label447)
        Me.TimeActions2.Controls.Add(Me.txtUsernameTA7)
        Me.TimeActions2.Controls.Add(Me.RemindMeTBoxTA6)
        Me.TimeActions2.Controls.Add(Me.Label440)
        Me.TimeActions2.Controls.Add(Me.Label444)
        Me.TimeActions2.Controls.Add(Me.Label441)
        Me.TimeActions2.Controls.Add(Me.Label445)
        Me.TimeActions2.Controls.Add(Me.Label442)
        Me.TimeActions2.Controls.Add(Me.txtUsernameTA6)
        Me.TimeActions2.Controls.Add(Me.Label443)
        Me.TimeActions2.Controls.Add(Me.Label436)
        Me.TimeActions2.Controls.Add(Me.Label437)
        Me.TimeActions2.Controls.Add(Me.Label438)
        Me.TimeActions2.Controls.Add(Me.Label439)
        Me.TimeActions2.Controls.Add(Me.RemindMeTBoxTA5)
        Me.TimeActions2.Controls.Add(Me.Label430)
        Me.TimeActions2.Controls.Add(Me.Label434)
        Me.TimeActions2.Controls.Add(Me.GroupBox54)
        Me.TimeActions2.Controls.Add(Me.Label435)
        Me.TimeActions2.Controls.Add(Me.GroupBox53)
        Me.TimeActions2.Controls.Add(Me.txtUsernameTA5)
        Me.TimeActions2.Controls.Add(Me.Label431)
        Me.TimeActions2.Controls.Add(Me.GroupBox52)
        Me.TimeActions2.Controls.Add(Me.GroupBox51)
        Me.TimeActions2.Controls.Add(Me.Label432)
        Me.TimeActions2.Controls.Add(Me.appnameTA6)
        Me.TimeActions2.Controls.Add(Me.appnameTA8)
        Me.TimeActions2.Controls.Add(Me.Label433)
        Me.TimeActions2.Controls.Add(Me.appnameTA7)
        Me.TimeActions2.Controls.Add(Me.appnameTA5)
        Me.TimeActions2.Controls.Add(Me.soundfindTA7)
        Me.TimeActions2.Controls.Add(Me.webaccessPageTA8)
        Me.TimeActions2.Controls.Add(Me.soundfindTA8)
        Me.TimeActions2.Controls.Add(Me.webaccessPageTA7)
        Me.TimeActions2.Controls.Add(Me.soundfindTA5)
        Me.TimeActions2.Controls.Add(Me.webaccessPageTA6)
        Me.TimeActions2.Controls.Add(Me.webaccessPageTA5)
        Me.TimeActions2.Controls.Add(Me.soundfindTA6)
        Me.TimeActions2.Controls.Add(Me.picaccessTA7)
        Me.TimeActions2.Controls.Add(Me.picaccessTA5)
        Me.TimeActions2.Controls.Add(Me.picaccessTA8)
        Me.TimeActions2.Controls.Add(Me.picaccessTA6)
        Me.TimeActions2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeActions2.Location = New System.Drawing.Point(4, 22)
        Me.TimeActions2.Name = "TimeActions2"
        Me.TimeActions2.Size = New System.Drawing.Size(850, 328)
        Me.TimeActions2.TabIndex = 5
        Me.TimeActions2.Text = "Date - Time Actions II"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DarkRed
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1, 87)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(838, 1)
        Me.Button12.TabIndex = 1640
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.DarkRed
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(1, 247)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(838, 1)
        Me.Button42.TabIndex = 1639
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.DarkRed
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(1, 168)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(838, 1)
        Me.Button41.TabIndex = 1638
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label450.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label450.Location = New System.Drawing.Point(691, 248)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(68, 11)
        Me.Label450.TabIndex = 1637
        Me.Label450.Text = "Web Page Access"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label451.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label451.Location = New System.Drawing.Point(552, 248)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(49, 11)
        Me.Label451.TabIndex = 1636
        Me.Label451.Text = "Find Picture"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label452.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label452.Location = New System.Drawing.Point(411, 248)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(56, 11)
        Me.Label452.TabIndex = 1635
        Me.Label452.Text = "Find Selection"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label453.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label453.Location = New System.Drawing.Point(272, 248)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label453.TabIndex = 1634
        Me.Label453.Text = "Run Application"
        '
        'RemindMeTBoxTA8
        '
        Me.RemindMeTBoxTA8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA8.Location = New System.Drawing.Point(613, 286)
        Me.RemindMeTBoxTA8.Name = "RemindMeTBoxTA8"
        Me.RemindMeTBoxTA8.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA8.TabIndex = 1633
        Me.RemindMeTBoxTA8.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA8, "Entrar Recordatorio.")
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label448.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label448.Location = New System.Drawing.Point(551, 298)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(49, 11)
        Me.Label448.TabIndex = 1632
        Me.Label448.Text = "Remind Me:"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label449.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label449.Location = New System.Drawing.Point(272, 286)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(28, 11)
        Me.Label449.TabIndex = 1631
        Me.Label449.Text = "E-Mail"
        '
        'txtUsernameTA8
        '
        Me.txtUsernameTA8.AllowDrop = True
        Me.txtUsernameTA8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA8.Location = New System.Drawing.Point(272, 298)
        Me.txtUsernameTA8.Name = "txtUsernameTA8"
        Me.txtUsernameTA8.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA8.TabIndex = 1630
        Me.txtUsernameTA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA8, "Entrar Correo Electrónico.")
        '
        'RemindMeTBoxTA7
        '
        Me.RemindMeTBoxTA7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA7.Location = New System.Drawing.Point(613, 208)
        Me.RemindMeTBoxTA7.Name = "RemindMeTBoxTA7"
        Me.RemindMeTBoxTA7.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA7.TabIndex = 1629
        Me.RemindMeTBoxTA7.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA7, "Entrar Recordatorio.")
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label446.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label446.Location = New System.Drawing.Point(551, 218)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(49, 11)
        Me.Label446.TabIndex = 1628
        Me.Label446.Text = "Remind Me:"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label447.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label447.Location = New System.Drawing.Point(272, 208)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(28, 11)
        Me.Label447.TabIndex = 1627
        Me.Label447.Text = "E-Mail"
        '
        'txtUsernameTA7
        '
        Me.txtUsernameTA7.AllowDrop = True
        Me.txtUsernameTA7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA7.Location = New System.Drawing.Point(272, 220)
        Me.txtUsernameTA7.Name = "txtUsernameTA7"
        Me.txtUsernameTA7.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA7.TabIndex = 1626
        Me.txtUsernameTA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA7, "Entrar Correo Electrónico.")
        '
        'RemindMeTBoxTA6
        '
        Me.RemindMeTBoxTA6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA6.Location = New System.Drawing.Point(613, 128)
        Me.RemindMeTBoxTA6.Name = "RemindMeTBoxTA6"
        Me.RemindMeTBoxTA6.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA6.TabIndex = 1617
        Me.RemindMeTBoxTA6.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA6, "Entrar Recordatorio.")
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label440.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label440.Location = New System.Drawing.Point(691, 170)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(68, 11)
        Me.Label440.TabIndex = 1625
        Me.Label440.Text = "Web Page Access"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label444.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label444.Location = New System.Drawing.Point(551, 141)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(49, 11)
        Me.Label444.TabIndex = 1616
        Me.Label444.Text = "Remind Me:"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label441.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label441.Location = New System.Drawing.Point(552, 170)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(49, 11)
        Me.Label441.TabIndex = 1624
        Me.Label441.Text = "Find Picture"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label445.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label445.Location = New System.Drawing.Point(272, 128)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(28, 11)
        Me.Label445.TabIndex = 1615
        Me.Label445.Text = "E-Mail"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label442.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label442.Location = New System.Drawing.Point(411, 170)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(56, 11)
        Me.Label442.TabIndex = 1623
        Me.Label442.Text = "Find Selection"
        '
        'txtUsernameTA6
        '
        Me.txtUsernameTA6.AllowDrop = True
        Me.txtUsernameTA6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA6.Location = New System.Drawing.Point(272, 140)
        Me.txtUsernameTA6.Name = "txtUsernameTA6"
        Me.txtUsernameTA6.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA6.TabIndex = 1614
        Me.txtUsernameTA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA6, "Entrar Correo Electrónico.")
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label443.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label443.Location = New System.Drawing.Point(272, 170)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label443.TabIndex = 1622
        Me.Label443.Text = "Run Application"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label436.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label436.Location = New System.Drawing.Point(691, 90)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(68, 11)
        Me.Label436.TabIndex = 1621
        Me.Label436.Text = "Web Page Access"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label437.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label437.Location = New System.Drawing.Point(552, 90)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(49, 11)
        Me.Label437.TabIndex = 1620
        Me.Label437.Text = "Find Picture"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label438.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label438.Location = New System.Drawing.Point(411, 90)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(56, 11)
        Me.Label438.TabIndex = 1619
        Me.Label438.Text = "Find Selection"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label439.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label439.Location = New System.Drawing.Point(272, 90)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label439.TabIndex = 1618
        Me.Label439.Text = "Run Application"
        '
        'RemindMeTBoxTA5
        '
        Me.RemindMeTBoxTA5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA5.Location = New System.Drawing.Point(613, 45)
        Me.RemindMeTBoxTA5.Name = "RemindMeTBoxTA5"
        Me.RemindMeTBoxTA5.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA5.TabIndex = 1617
        Me.RemindMeTBoxTA5.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA5, "Entrar Recordatorio.")
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label430.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label430.Location = New System.Drawing.Point(691, 5)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(68, 11)
        Me.Label430.TabIndex = 1617
        Me.Label430.Text = "Web Page Access"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label434.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label434.Location = New System.Drawing.Point(551, 57)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(49, 11)
        Me.Label434.TabIndex = 1616
        Me.Label434.Text = "Remind Me:"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.TAinstTimePutter5)
        Me.GroupBox54.Controls.Add(Me.TAinstdatePutter5)
        Me.GroupBox54.Controls.Add(Me.Label259)
        Me.GroupBox54.Controls.Add(Me.Label260)
        Me.GroupBox54.Controls.Add(Me.Label261)
        Me.GroupBox54.Controls.Add(Me.TAtimeBox5)
        Me.GroupBox54.Controls.Add(Me.TaTmeChckBox5)
        Me.GroupBox54.Controls.Add(Me.TAOpTtimeBox5)
        Me.GroupBox54.Controls.Add(Me.Label262)
        Me.GroupBox54.Controls.Add(Me.TaDtChckBox5)
        Me.GroupBox54.Controls.Add(Me.Label263)
        Me.GroupBox54.Controls.Add(Me.TAdateBox5)
        Me.GroupBox54.Controls.Add(Me.TAactionsTbtn5)
        Me.GroupBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox54.ForeColor = System.Drawing.Color.White
        Me.GroupBox54.Location = New System.Drawing.Point(5, 10)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox54.TabIndex = 1534
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Function 5"
        '
        'TAinstTimePutter5
        '
        Me.TAinstTimePutter5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter5.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter5.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter5.Name = "TAinstTimePutter5"
        Me.TAinstTimePutter5.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter5.TabIndex = 1531
        Me.TAinstTimePutter5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter5, "Use Current Time." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "User la Hora Actual.")
        '
        'TAinstdatePutter5
        '
        Me.TAinstdatePutter5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter5.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter5.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter5.Name = "TAinstdatePutter5"
        Me.TAinstdatePutter5.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter5.TabIndex = 1424
        Me.TAinstdatePutter5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter5, "Use Current Date." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "User la Fecha de Hoy." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label259.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.White
        Me.Label259.Location = New System.Drawing.Point(214, 19)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(35, 11)
        Me.Label259.TabIndex = 1530
        Me.Label259.Text = "Actions:"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label260.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label260.Location = New System.Drawing.Point(6, 18)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(56, 13)
        Me.Label260.TabIndex = 1478
        Me.Label260.Text = "Input date"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label261.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label261.Location = New System.Drawing.Point(109, 18)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(57, 13)
        Me.Label261.TabIndex = 1447
        Me.Label261.Text = "Input Time"
        '
        'TAtimeBox5
        '
        Me.TAtimeBox5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox5.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox5.Name = "TAtimeBox5"
        Me.TAtimeBox5.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox5.TabIndex = 1448
        Me.TAtimeBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox5
        '
        Me.TaTmeChckBox5.AutoSize = True
        Me.TaTmeChckBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox5.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox5.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox5.Name = "TaTmeChckBox5"
        Me.TaTmeChckBox5.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox5.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox5, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaTmeChckBox5.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox5
        '
        Me.TAOpTtimeBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox5.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox5.MaxLength = 2
        Me.TAOpTtimeBox5.Name = "TAOpTtimeBox5"
        Me.TAOpTtimeBox5.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox5.TabIndex = 1453
        Me.TAOpTtimeBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label262.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.White
        Me.Label262.Location = New System.Drawing.Point(66, 19)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(16, 11)
        Me.Label262.TabIndex = 1481
        Me.Label262.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox5
        '
        Me.TaDtChckBox5.AutoSize = True
        Me.TaDtChckBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox5.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox5.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox5.Name = "TaDtChckBox5"
        Me.TaDtChckBox5.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox5.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox5, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaDtChckBox5.UseVisualStyleBackColor = True
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label263.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Location = New System.Drawing.Point(168, 19)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(16, 11)
        Me.Label263.TabIndex = 1457
        Me.Label263.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox5
        '
        Me.TAdateBox5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox5.ForeColor = System.Drawing.Color.White
        Me.TAdateBox5.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox5.Name = "TAdateBox5"
        Me.TAdateBox5.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox5.TabIndex = 1479
        Me.TAdateBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn5
        '
        Me.TAactionsTbtn5.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn5.FlatAppearance.BorderSize = 3
        Me.TAactionsTbtn5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn5.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn5.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn5.Name = "TAactionsTbtn5"
        Me.TAactionsTbtn5.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn5.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn5, "Action Options Menu." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn5.UseVisualStyleBackColor = False
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label435.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label435.Location = New System.Drawing.Point(272, 45)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(28, 11)
        Me.Label435.TabIndex = 1615
        Me.Label435.Text = "E-Mail"
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.TAinstTimePutter7)
        Me.GroupBox53.Controls.Add(Me.TAinstdatePutter7)
        Me.GroupBox53.Controls.Add(Me.Label254)
        Me.GroupBox53.Controls.Add(Me.Label255)
        Me.GroupBox53.Controls.Add(Me.Label256)
        Me.GroupBox53.Controls.Add(Me.TAtimeBox7)
        Me.GroupBox53.Controls.Add(Me.TaTmeChckBox7)
        Me.GroupBox53.Controls.Add(Me.TAOpTtimeBox7)
        Me.GroupBox53.Controls.Add(Me.Label257)
        Me.GroupBox53.Controls.Add(Me.TaDtChckBox7)
        Me.GroupBox53.Controls.Add(Me.Label258)
        Me.GroupBox53.Controls.Add(Me.TAdateBox7)
        Me.GroupBox53.Controls.Add(Me.TAactionsTbtn7)
        Me.GroupBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox53.ForeColor = System.Drawing.Color.White
        Me.GroupBox53.Location = New System.Drawing.Point(5, 172)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox53.TabIndex = 1536
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Function 7"
        '
        'TAinstTimePutter7
        '
        Me.TAinstTimePutter7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter7.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter7.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter7.Name = "TAinstTimePutter7"
        Me.TAinstTimePutter7.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter7.TabIndex = 1531
        Me.TAinstTimePutter7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter7, "Use Current Time." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "User la Hora Actual.")
        '
        'TAinstdatePutter7
        '
        Me.TAinstdatePutter7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter7.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter7.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter7.Name = "TAinstdatePutter7"
        Me.TAinstdatePutter7.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter7.TabIndex = 1424
        Me.TAinstdatePutter7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter7, "Use Current Date." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "User la Fecha de Hoy." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label254.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.White
        Me.Label254.Location = New System.Drawing.Point(214, 19)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(35, 11)
        Me.Label254.TabIndex = 1530
        Me.Label254.Text = "Actions:"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label255.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label255.Location = New System.Drawing.Point(6, 18)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(56, 13)
        Me.Label255.TabIndex = 1478
        Me.Label255.Text = "Input date"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label256.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label256.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label256.Location = New System.Drawing.Point(109, 18)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(57, 13)
        Me.Label256.TabIndex = 1447
        Me.Label256.Text = "Input Time"
        '
        'TAtimeBox7
        '
        Me.TAtimeBox7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox7.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox7.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox7.Name = "TAtimeBox7"
        Me.TAtimeBox7.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox7.TabIndex = 1448
        Me.TAtimeBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox7
        '
        Me.TaTmeChckBox7.AutoSize = True
        Me.TaTmeChckBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox7.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox7.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox7.Name = "TaTmeChckBox7"
        Me.TaTmeChckBox7.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox7.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox7, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaTmeChckBox7.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox7
        '
        Me.TAOpTtimeBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox7.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox7.MaxLength = 2
        Me.TAOpTtimeBox7.Name = "TAOpTtimeBox7"
        Me.TAOpTtimeBox7.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox7.TabIndex = 1453
        Me.TAOpTtimeBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label257.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(66, 19)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(16, 11)
        Me.Label257.TabIndex = 1481
        Me.Label257.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox7
        '
        Me.TaDtChckBox7.AutoSize = True
        Me.TaDtChckBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox7.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox7.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox7.Name = "TaDtChckBox7"
        Me.TaDtChckBox7.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox7.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox7, "Select to Activate." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Seleccionar para Activar.")
        Me.TaDtChckBox7.UseVisualStyleBackColor = True
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label258.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.White
        Me.Label258.Location = New System.Drawing.Point(168, 19)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(16, 11)
        Me.Label258.TabIndex = 1457
        Me.Label258.Text = "AF:" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox7
        '
        Me.TAdateBox7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox7.ForeColor = System.Drawing.Color.White
        Me.TAdateBox7.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox7.Name = "TAdateBox7"
        Me.TAdateBox7.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox7.TabIndex = 1479
        Me.TAdateBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn7
        '
        Me.TAactionsTbtn7.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn7.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn7.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn7.Name = "TAactionsTbtn7"
        Me.TAactionsTbtn7.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn7.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn7, "Action Options Menu." + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn7.UseVisualStyleBackColor = False
        '
        'txtUsernameTA5
        '
        Me.txtUsernameTA5.AllowDrop = True
        Me.txtUsernameTA5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA5.Location = New System.Drawing.Point(272, 57)
        Me.txtUsernameTA5.Name = "txtUsernameTA5"
        Me.txtUsernameTA5.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA5.TabIndex = 1614
        Me.txtUsernameTA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA5, "Entrar Correo Electrónico.")
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label431.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label431.Location = New System.Drawing.Point(552, 5)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(49, 11)
        Me.Label431.TabIndex = 1616
        Me.Label431.Text = "Find Picture"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.TAinstTimePutter6)
        Me.GroupBox52.Controls.Add(Me.TAinstdatePutter6)
        Me.GroupBox52.Controls.Add(Me.Label249)
        Me.GroupBox52.Controls.Add(Me.Label250)
        Me.GroupBox52.Controls.Add(Me.Label251)
        Me.GroupBox52.Controls.Add(Me.TAtimeBox6)
        Me.GroupBox52.Controls.Add(Me.TaTmeChckBox6)
        Me.GroupBox52.Controls.Add(Me.TAOpTtimeBox6)
        Me.GroupBox52.Controls.Add(Me.Label252)
        Me.GroupBox52.Controls.Add(Me.TaDtChckBox6)
        Me.GroupBox52.Controls.Add(Me.Label253)
        Me.GroupBox52.Controls.Add(Me.TAdateBox6)
        Me.GroupBox52.Controls.Add(Me.TAactionsTbtn6)
        Me.GroupBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox52.ForeColor = System.Drawing.Color.White
        Me.GroupBox52.Location = New System.Drawing.Point(5, 92)
        Me.GroupBox52.Name = "GroupBox52"
    End Sub

End Class
