Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart58()
        Me.GroupBox52.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox52.TabIndex = 1535
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Function 6"
        '
        'TAinstTimePutter6
        '
        Me.TAinstTimePutter6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter6.Image = Global.PELNELIA.My.Resources.Resources.clock
        Me.TAinstTimePutter6.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter6.Name = "TAinstTimePutter6"
        Me.TAinstTimePutter6.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter6.TabIndex = 1531
        Me.TAinstTimePutter6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter6, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter6
        '
        Me.TAinstdatePutter6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter6.Image = Global.PELNELIA.My.Resources.Resources.calendar_2
        Me.TAinstdatePutter6.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter6.Name = "TAinstdatePutter6"
        Me.TAinstdatePutter6.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter6.TabIndex = 1424
        Me.TAinstdatePutter6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter6, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label249.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.White
        Me.Label249.Location = New System.Drawing.Point(214, 19)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(35, 11)
        Me.Label249.TabIndex = 1530
        Me.Label249.Text = "Actions:"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label250.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label250.Location = New System.Drawing.Point(6, 18)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(56, 13)
        Me.Label250.TabIndex = 1478
        Me.Label250.Text = "Input date"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label251.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label251.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.White
        Me.Label251.Location = New System.Drawing.Point(109, 18)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(57, 13)
        Me.Label251.TabIndex = 1447
        Me.Label251.Text = "Input Time"
        '
        'TAtimeBox6
        '
        Me.TAtimeBox6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox6.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox6.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox6.Name = "TAtimeBox6"
        Me.TAtimeBox6.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox6.TabIndex = 1448
        Me.TAtimeBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox6
        '
        Me.TaTmeChckBox6.AutoSize = True
        Me.TaTmeChckBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox6.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox6.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox6.Name = "TaTmeChckBox6"
        Me.TaTmeChckBox6.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox6.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox6, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para" & _
                " Activar.")
        Me.TaTmeChckBox6.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox6
        '
        Me.TAOpTtimeBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox6.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox6.MaxLength = 2
        Me.TAOpTtimeBox6.Name = "TAOpTtimeBox6"
        Me.TAOpTtimeBox6.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox6.TabIndex = 1453
        Me.TAOpTtimeBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label252.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.White
        Me.Label252.Location = New System.Drawing.Point(66, 19)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(16, 11)
        Me.Label252.TabIndex = 1481
        Me.Label252.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox6
        '
        Me.TaDtChckBox6.AutoSize = True
        Me.TaDtChckBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox6.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox6.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox6.Name = "TaDtChckBox6"
        Me.TaDtChckBox6.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox6.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox6, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para" & _
                " Activar.")
        Me.TaDtChckBox6.UseVisualStyleBackColor = True
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label253.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.White
        Me.Label253.Location = New System.Drawing.Point(168, 19)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(16, 11)
        Me.Label253.TabIndex = 1457
        Me.Label253.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox6
        '
        Me.TAdateBox6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox6.ForeColor = System.Drawing.Color.White
        Me.TAdateBox6.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox6.Name = "TAdateBox6"
        Me.TAdateBox6.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox6.TabIndex = 1479
        Me.TAdateBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn6
        '
        Me.TAactionsTbtn6.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn6.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn6.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn6.Name = "TAactionsTbtn6"
        Me.TAactionsTbtn6.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn6.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn6, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Ac" & _
                "ciones.")
        Me.TAactionsTbtn6.UseVisualStyleBackColor = False
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.TAinstTimePutter8)
        Me.GroupBox51.Controls.Add(Me.TAinstdatePutter8)
        Me.GroupBox51.Controls.Add(Me.Label244)
        Me.GroupBox51.Controls.Add(Me.Label245)
        Me.GroupBox51.Controls.Add(Me.Label246)
        Me.GroupBox51.Controls.Add(Me.TAtimeBox8)
        Me.GroupBox51.Controls.Add(Me.TaTmeChckBox8)
        Me.GroupBox51.Controls.Add(Me.TAOpTtimeBox8)
        Me.GroupBox51.Controls.Add(Me.Label247)
        Me.GroupBox51.Controls.Add(Me.TaDtChckBox8)
        Me.GroupBox51.Controls.Add(Me.Label248)
        Me.GroupBox51.Controls.Add(Me.TAdateBox8)
        Me.GroupBox51.Controls.Add(Me.TAactionsTbtn8)
        Me.GroupBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox51.ForeColor = System.Drawing.Color.White
        Me.GroupBox51.Location = New System.Drawing.Point(5, 251)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox51.TabIndex = 1537
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Function 8"
        '
        'TAinstTimePutter8
        '
        Me.TAinstTimePutter8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter8.Image = Global.PELNELIA.My.Resources.Resources.clock
        Me.TAinstTimePutter8.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter8.Name = "TAinstTimePutter8"
        Me.TAinstTimePutter8.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter8.TabIndex = 1531
        Me.TAinstTimePutter8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter8, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter8
        '
        Me.TAinstdatePutter8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter8.Image = Global.PELNELIA.My.Resources.Resources.calendar_2
        Me.TAinstdatePutter8.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter8.Name = "TAinstdatePutter8"
        Me.TAinstdatePutter8.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter8.TabIndex = 1424
        Me.TAinstdatePutter8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter8, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label244.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(214, 19)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(35, 11)
        Me.Label244.TabIndex = 1530
        Me.Label244.Text = "Actions:"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label245.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label245.Location = New System.Drawing.Point(6, 18)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(56, 13)
        Me.Label245.TabIndex = 1478
        Me.Label245.Text = "Input date"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label246.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label246.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label246.Location = New System.Drawing.Point(109, 18)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(57, 13)
        Me.Label246.TabIndex = 1447
        Me.Label246.Text = "Input Time"
        '
        'TAtimeBox8
        '
        Me.TAtimeBox8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox8.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox8.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox8.Name = "TAtimeBox8"
        Me.TAtimeBox8.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox8.TabIndex = 1448
        Me.TAtimeBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox8
        '
        Me.TaTmeChckBox8.AutoSize = True
        Me.TaTmeChckBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox8.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox8.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox8.Name = "TaTmeChckBox8"
        Me.TaTmeChckBox8.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox8.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox8, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para" & _
                " Activar.")
        Me.TaTmeChckBox8.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox8
        '
        Me.TAOpTtimeBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox8.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox8.MaxLength = 2
        Me.TAOpTtimeBox8.Name = "TAOpTtimeBox8"
        Me.TAOpTtimeBox8.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox8.TabIndex = 1453
        Me.TAOpTtimeBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label247.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.White
        Me.Label247.Location = New System.Drawing.Point(66, 19)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 11)
        Me.Label247.TabIndex = 1481
        Me.Label247.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox8
        '
        Me.TaDtChckBox8.AutoSize = True
        Me.TaDtChckBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox8.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox8.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox8.Name = "TaDtChckBox8"
        Me.TaDtChckBox8.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox8.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox8, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para" & _
                " Activar.")
        Me.TaDtChckBox8.UseVisualStyleBackColor = True
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label248.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.White
        Me.Label248.Location = New System.Drawing.Point(168, 19)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(16, 11)
        Me.Label248.TabIndex = 1457
        Me.Label248.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox8
        '
        Me.TAdateBox8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox8.ForeColor = System.Drawing.Color.White
        Me.TAdateBox8.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox8.Name = "TAdateBox8"
        Me.TAdateBox8.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox8.TabIndex = 1479
        Me.TAdateBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn8
        '
        Me.TAactionsTbtn8.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn8.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn8.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn8.Name = "TAactionsTbtn8"
        Me.TAactionsTbtn8.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn8.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn8, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Ac" & _
                "ciones.")
        Me.TAactionsTbtn8.UseVisualStyleBackColor = False
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label432.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label432.Location = New System.Drawing.Point(411, 5)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(56, 11)
        Me.Label432.TabIndex = 1615
        Me.Label432.Text = "Find Selection"
        '
        'appnameTA6
        '
        Me.appnameTA6.AllowDrop = True
        Me.appnameTA6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA6.Location = New System.Drawing.Point(272, 102)
        Me.appnameTA6.Name = "appnameTA6"
        Me.appnameTA6.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA6.TabIndex = 1536
        Me.appnameTA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA6, "Correr Aplicación.")
        '
        'appnameTA8
        '
        Me.appnameTA8.AllowDrop = True
        Me.appnameTA8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA8.Location = New System.Drawing.Point(272, 260)
        Me.appnameTA8.Name = "appnameTA8"
        Me.appnameTA8.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA8.TabIndex = 1538
        Me.appnameTA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA8, "Correr Aplicación.")
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label433.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label433.Location = New System.Drawing.Point(272, 5)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(64, 11)
        Me.Label433.TabIndex = 1614
        Me.Label433.Text = "Run Application"
        '
        'appnameTA7
        '
        Me.appnameTA7.AllowDrop = True
        Me.appnameTA7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA7.Location = New System.Drawing.Point(272, 182)
        Me.appnameTA7.Name = "appnameTA7"
        Me.appnameTA7.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA7.TabIndex = 1537
        Me.appnameTA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA7, "Correr Aplicación.")
        '
        'appnameTA5
        '
        Me.appnameTA5.AllowDrop = True
        Me.appnameTA5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA5.Location = New System.Drawing.Point(272, 18)
        Me.appnameTA5.Name = "appnameTA5"
        Me.appnameTA5.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA5.TabIndex = 1535
        Me.appnameTA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA5, "Correr Aplicación.")
        '
        'soundfindTA7
        '
        Me.soundfindTA7.AllowDrop = True
        Me.soundfindTA7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA7.Location = New System.Drawing.Point(412, 182)
        Me.soundfindTA7.Name = "soundfindTA7"
        Me.soundfindTA7.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA7.TabIndex = 1550
        Me.soundfindTA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA7, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA8
        '
        Me.webaccessPageTA8.AllowDrop = True
        Me.webaccessPageTA8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA8.Location = New System.Drawing.Point(692, 260)
        Me.webaccessPageTA8.Name = "webaccessPageTA8"
        Me.webaccessPageTA8.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA8.TabIndex = 1577
        Me.webaccessPageTA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA8, "Entrar Página a Acceder.")
        '
        'soundfindTA8
        '
        Me.soundfindTA8.AllowDrop = True
        Me.soundfindTA8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA8.Location = New System.Drawing.Point(412, 260)
        Me.soundfindTA8.Name = "soundfindTA8"
        Me.soundfindTA8.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA8.TabIndex = 1551
        Me.soundfindTA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA8, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA7
        '
        Me.webaccessPageTA7.AllowDrop = True
        Me.webaccessPageTA7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA7.Location = New System.Drawing.Point(692, 182)
        Me.webaccessPageTA7.Name = "webaccessPageTA7"
        Me.webaccessPageTA7.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA7.TabIndex = 1576
        Me.webaccessPageTA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA7, "Entrar Página a Acceder.")
        '
        'soundfindTA5
        '
        Me.soundfindTA5.AllowDrop = True
        Me.soundfindTA5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA5.Location = New System.Drawing.Point(412, 18)
        Me.soundfindTA5.Name = "soundfindTA5"
        Me.soundfindTA5.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA5.TabIndex = 1548
        Me.soundfindTA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA5, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA6
        '
        Me.webaccessPageTA6.AllowDrop = True
        Me.webaccessPageTA6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA6.Location = New System.Drawing.Point(692, 102)
        Me.webaccessPageTA6.Name = "webaccessPageTA6"
        Me.webaccessPageTA6.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA6.TabIndex = 1575
        Me.webaccessPageTA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA6, "Entrar Página a Acceder.")
        '
        'webaccessPageTA5
        '
        Me.webaccessPageTA5.AllowDrop = True
        Me.webaccessPageTA5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA5.Location = New System.Drawing.Point(692, 18)
        Me.webaccessPageTA5.Name = "webaccessPageTA5"
        Me.webaccessPageTA5.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA5.TabIndex = 1574
        Me.webaccessPageTA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA5, "Entrar Página a Acceder.")
        '
        'soundfindTA6
        '
        Me.soundfindTA6.AllowDrop = True
        Me.soundfindTA6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA6.Location = New System.Drawing.Point(412, 102)
        Me.soundfindTA6.Name = "soundfindTA6"
        Me.soundfindTA6.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA6.TabIndex = 1549
        Me.soundfindTA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA6, "Entrar Selección a Encontrar.")
        '
        'picaccessTA7
        '
        Me.picaccessTA7.AllowDrop = True
        Me.picaccessTA7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA7.Location = New System.Drawing.Point(552, 182)
        Me.picaccessTA7.Name = "picaccessTA7"
        Me.picaccessTA7.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA7.TabIndex = 1563
        Me.picaccessTA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA7, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA5
        '
        Me.picaccessTA5.AllowDrop = True
        Me.picaccessTA5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA5.Location = New System.Drawing.Point(552, 18)
        Me.picaccessTA5.Name = "picaccessTA5"
        Me.picaccessTA5.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA5.TabIndex = 1561
        Me.picaccessTA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA5, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA8
        '
        Me.picaccessTA8.AllowDrop = True
        Me.picaccessTA8.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA8.Location = New System.Drawing.Point(552, 260)
        Me.picaccessTA8.Name = "picaccessTA8"
        Me.picaccessTA8.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA8.TabIndex = 1564
        Me.picaccessTA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA8, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA6
        '
        Me.picaccessTA6.AllowDrop = True
        Me.picaccessTA6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA6.Location = New System.Drawing.Point(552, 102)
        Me.picaccessTA6.Name = "picaccessTA6"
        Me.picaccessTA6.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA6.TabIndex = 1562
        Me.picaccessTA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA6, "Entrar La Fotografía a Encontrar.")
        '
        'TimeActions3
        '
        Me.TimeActions3.BackColor = System.Drawing.Color.Black
        Me.TimeActions3.Controls.Add(Me.Button39)
        Me.TimeActions3.Controls.Add(Me.Button46)
        Me.TimeActions3.Controls.Add(Me.Button47)
        Me.TimeActions3.Controls.Add(Me.Label454)
        Me.TimeActions3.Controls.Add(Me.Label455)
        Me.TimeActions3.Controls.Add(Me.Label456)
        Me.TimeActions3.Controls.Add(Me.Label457)
        Me.TimeActions3.Controls.Add(Me.RemindMeTBoxTA12)
        Me.TimeActions3.Controls.Add(Me.Label458)
        Me.TimeActions3.Controls.Add(Me.Label459)
        Me.TimeActions3.Controls.Add(Me.txtUsernameTA12)
        Me.TimeActions3.Controls.Add(Me.RemindMeTBoxTA11)
        Me.TimeActions3.Controls.Add(Me.Label460)
        Me.TimeActions3.Controls.Add(Me.Label461)
        Me.TimeActions3.Controls.Add(Me.txtUsernameTA11)
        Me.TimeActions3.Controls.Add(Me.RemindMeTBoxTA10)
        Me.TimeActions3.Controls.Add(Me.Label462)
        Me.TimeActions3.Controls.Add(Me.Label463)
        Me.TimeActions3.Controls.Add(Me.Label464)
        Me.TimeActions3.Controls.Add(Me.Label465)
        Me.TimeActions3.Controls.Add(Me.Label466)
        Me.TimeActions3.Controls.Add(Me.txtUsernameTA10)
        Me.TimeActions3.Controls.Add(Me.Label467)
        Me.TimeActions3.Controls.Add(Me.Label468)
        Me.TimeActions3.Controls.Add(Me.Label469)
        Me.TimeActions3.Controls.Add(Me.Label470)
        Me.TimeActions3.Controls.Add(Me.Label471)
        Me.TimeActions3.Controls.Add(Me.RemindMeTBoxTA9)
        Me.TimeActions3.Controls.Add(Me.Label472)
        Me.TimeActions3.Controls.Add(Me.Label473)
        Me.TimeActions3.Controls.Add(Me.Label474)
        Me.TimeActions3.Controls.Add(Me.txtUsernameTA9)
        Me.TimeActions3.Controls.Add(Me.Label475)
        Me.TimeActions3.Controls.Add(Me.Label476)
        Me.TimeActions3.Controls.Add(Me.appnameTA10)
        Me.TimeActions3.Controls.Add(Me.appnameTA12)
        Me.TimeActions3.Controls.Add(Me.Label477)
        Me.TimeActions3.Controls.Add(Me.appnameTA11)
        Me.TimeActions3.Controls.Add(Me.appnameTA9)
        Me.TimeActions3.Controls.Add(Me.soundfindTA11)
        Me.TimeActions3.Controls.Add(Me.webaccessPageTA12)
        Me.TimeActions3.Controls.Add(Me.soundfindTA12)
        Me.TimeActions3.Controls.Add(Me.webaccessPageTA11)
        Me.TimeActions3.Controls.Add(Me.soundfindTA9)
        Me.TimeActions3.Controls.Add(Me.webaccessPageTA10)
        Me.TimeActions3.Controls.Add(Me.webaccessPageTA9)
        Me.TimeActions3.Controls.Add(Me.soundfindTA10)
        Me.TimeActions3.Controls.Add(Me.picaccessTA11)
        Me.TimeActions3.Controls.Add(Me.picaccessTA9)
        Me.TimeActions3.Controls.Add(Me.picaccessTA12)
        Me.TimeActions3.Controls.Add(Me.picaccessTA10)
        Me.TimeActions3.Controls.Add(Me.GroupBox55)
        Me.TimeActions3.Controls.Add(Me.GroupBox58)
        Me.TimeActions3.Controls.Add(Me.GroupBox57)
        Me.TimeActions3.Controls.Add(Me.GroupBox56)
        Me.TimeActions3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeActions3.Location = New System.Drawing.Point(4, 22)
        Me.TimeActions3.Name = "TimeActions3"
        Me.TimeActions3.Size = New System.Drawing.Size(850, 328)
        Me.TimeActions3.TabIndex = 6
        Me.TimeActions3.Text = "Date - Time Actions III"
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.DarkRed
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(1, 87)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(838, 1)
        Me.Button39.TabIndex = 1691
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.DarkRed
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(1, 247)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(838, 1)
        Me.Button46.TabIndex = 1690
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.DarkRed
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(1, 168)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(838, 1)
        Me.Button47.TabIndex = 1689
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label454.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label454.Location = New System.Drawing.Point(691, 248)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(68, 11)
        Me.Label454.TabIndex = 1688
        Me.Label454.Text = "Web Page Access"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label455.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label455.Location = New System.Drawing.Point(552, 248)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(49, 11)
        Me.Label455.TabIndex = 1687
        Me.Label455.Text = "Find Picture"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label456.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label456.Location = New System.Drawing.Point(411, 248)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(56, 11)
        Me.Label456.TabIndex = 1686
        Me.Label456.Text = "Find Selection"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label457.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label457.Location = New System.Drawing.Point(272, 248)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(64, 11)
        Me.Label457.TabIndex = 1685
        Me.Label457.Text = "Run Application"
        '
        'RemindMeTBoxTA12
        '
        Me.RemindMeTBoxTA12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RemindMeTBoxTA12.Location = New System.Drawing.Point(613, 286)
        Me.RemindMeTBoxTA12.Name = "RemindMeTBoxTA12"
        Me.RemindMeTBoxTA12.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA12.TabIndex = 1684
        Me.RemindMeTBoxTA12.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA12, "Entrar Recordatorio.")
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label458.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label458.Location = New System.Drawing.Point(551, 298)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(49, 11)
        Me.Label458.TabIndex = 1683
        Me.Label458.Text = "Remind Me:"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label459.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label459.Location = New System.Drawing.Point(272, 286)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(28, 11)
        Me.Label459.TabIndex = 1682
        Me.Label459.Text = "E-Mail"
        '
        'txtUsernameTA12
        '
        Me.txtUsernameTA12.AllowDrop = True
        Me.txtUsernameTA12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA12.Location = New System.Drawing.Point(272, 298)
        Me.txtUsernameTA12.Name = "txtUsernameTA12"
        Me.txtUsernameTA12.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA12.TabIndex = 1681
        Me.txtUsernameTA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA12, "Entrar Correo Electrónico.")
        '
        'RemindMeTBoxTA11
        '
        Me.RemindMeTBoxTA11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA11.Location = New System.Drawing.Point(613, 208)
        Me.RemindMeTBoxTA11.Name = "RemindMeTBoxTA11"
        Me.RemindMeTBoxTA11.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA11.TabIndex = 1680
        Me.RemindMeTBoxTA11.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA11, "Entrar Recordatorio.")
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label460.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label460.Location = New System.Drawing.Point(551, 218)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(49, 11)
        Me.Label460.TabIndex = 1679
        Me.Label460.Text = "Remind Me:"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label461.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label461.Location = New System.Drawing.Point(272, 208)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(28, 11)
        Me.Label461.TabIndex = 1678
        Me.Label461.Text = "E-Mail"
        '
        'txtUsernameTA11
        '
        Me.txtUsernameTA11.AllowDrop = True
        Me.txtUsernameTA11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA11.Location = New System.Drawing.Point(272, 220)
        Me.txtUsernameTA11.Name = "txtUsernameTA11"
        Me.txtUsernameTA11.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA11.TabIndex = 1677
        Me.txtUsernameTA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA11, "Entrar Correo Electrónico.")
        '
        'RemindMeTBoxTA10
        '
        Me.RemindMeTBoxTA10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA10.Location = New System.Drawing.Point(613, 128)
        Me.RemindMeTBoxTA10.Name = "RemindMeTBoxTA10"
        Me.RemindMeTBoxTA10.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA10.TabIndex = 1668
        Me.RemindMeTBoxTA10.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA10, "Entrar Recordatorio.")
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label462.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label462.Location = New System.Drawing.Point(691, 170)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(68, 11)
        Me.Label462.TabIndex = 1676
        Me.Label462.Text = "Web Page Access"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label463.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label463.Location = New System.Drawing.Point(551, 141)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(49, 11)
        Me.Label463.TabIndex = 1664
        Me.Label463.Text = "Remind Me:"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label464.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label464.Location = New System.Drawing.Point(552, 170)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(49, 11)
        Me.Label464.TabIndex = 1675
        Me.Label464.Text = "Find Picture"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label465.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label465.Location = New System.Drawing.Point(272, 128)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(28, 11)
        Me.Label465.TabIndex = 1661
        Me.Label465.Text = "E-Mail"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label466.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label466.Location = New System.Drawing.Point(411, 170)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(56, 11)
        Me.Label466.TabIndex = 1674
        Me.Label466.Text = "Find Selection"
        '
        'txtUsernameTA10
        '
        Me.txtUsernameTA10.AllowDrop = True
        Me.txtUsernameTA10.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA10.Location = New System.Drawing.Point(272, 140)
        Me.txtUsernameTA10.Name = "txtUsernameTA10"
        Me.txtUsernameTA10.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA10.TabIndex = 1657
        Me.txtUsernameTA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA10, "Entrar Correo Electrónico.")
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label467.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.ForeColor = System.Drawing.Color.Gainsboro
    End Sub

End Class
