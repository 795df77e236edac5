Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart56()
        '
        'Label409
        '
        Me.Label409.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label409.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label409.Location = New System.Drawing.Point(272, 90)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label409.TabIndex = 1584
        Me.Label409.Text = "Run Application"
        '
        'RemindMeTBoxTA
        '
        Me.RemindMeTBoxTA.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA.Location = New System.Drawing.Point(613, 45)
        Me.RemindMeTBoxTA.Name = "RemindMeTBoxTA"
        Me.RemindMeTBoxTA.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA.TabIndex = 1583
        Me.RemindMeTBoxTA.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA, "Entrar Recordatorio.")
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label406.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label406.Location = New System.Drawing.Point(551, 57)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(49, 11)
        Me.Label406.TabIndex = 1580
        Me.Label406.Text = "Remind Me:"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label407.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label407.Location = New System.Drawing.Point(272, 45)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(28, 11)
        Me.Label407.TabIndex = 1579
        Me.Label407.Text = "E-Mail"
        Me.ToolTip2.SetToolTip(Me.Label407, vbCrLf)
        '
        'txtUsernameTA
        '
        Me.txtUsernameTA.AllowDrop = True
        Me.txtUsernameTA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA.Location = New System.Drawing.Point(272, 57)
        Me.txtUsernameTA.Name = "txtUsernameTA"
        Me.txtUsernameTA.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA.TabIndex = 1575
        Me.txtUsernameTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA, "Entrar Correo Electrónico.")
        '
        'picaccessTA
        '
        Me.picaccessTA.AllowDrop = True
        Me.picaccessTA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA.Location = New System.Drawing.Point(552, 18)
        Me.picaccessTA.Name = "picaccessTA"
        Me.picaccessTA.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA.TabIndex = 1556
        Me.picaccessTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA, "Entrar La Fotografía a Encontrar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'webaccessPageTA4
        '
        Me.webaccessPageTA4.AllowDrop = True
        Me.webaccessPageTA4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA4.Location = New System.Drawing.Point(692, 260)
        Me.webaccessPageTA4.Name = "webaccessPageTA4"
        Me.webaccessPageTA4.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA4.TabIndex = 1573
        Me.webaccessPageTA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA4, "Entrar Página a Acceder.")
        '
        'soundfindTA
        '
        Me.soundfindTA.AllowDrop = True
        Me.soundfindTA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA.Location = New System.Drawing.Point(412, 18)
        Me.soundfindTA.Name = "soundfindTA"
        Me.soundfindTA.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA.TabIndex = 1543
        Me.soundfindTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA, "Entrar Selección a Encontrar.")
        '
        'picaccessTA2
        '
        Me.picaccessTA2.AllowDrop = True
        Me.picaccessTA2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA2.Location = New System.Drawing.Point(552, 102)
        Me.picaccessTA2.Name = "picaccessTA2"
        Me.picaccessTA2.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA2.TabIndex = 1558
        Me.picaccessTA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA2, "Entrar La Fotografía a Encontrar.")
        '
        'appnameTA2
        '
        Me.appnameTA2.AllowDrop = True
        Me.appnameTA2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA2.Location = New System.Drawing.Point(272, 102)
        Me.appnameTA2.Name = "appnameTA2"
        Me.appnameTA2.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA2.TabIndex = 1532
        Me.appnameTA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA2, "Correr Aplicación.")
        '
        'webaccessPageTA3
        '
        Me.webaccessPageTA3.AllowDrop = True
        Me.webaccessPageTA3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA3.Location = New System.Drawing.Point(692, 182)
        Me.webaccessPageTA3.Name = "webaccessPageTA3"
        Me.webaccessPageTA3.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA3.TabIndex = 1572
        Me.webaccessPageTA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA3, "Entrar Página a Acceder.")
        '
        'soundfindTA2
        '
        Me.soundfindTA2.AllowDrop = True
        Me.soundfindTA2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA2.Location = New System.Drawing.Point(412, 102)
        Me.soundfindTA2.Name = "soundfindTA2"
        Me.soundfindTA2.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA2.TabIndex = 1545
        Me.soundfindTA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA2, "Entrar Selección a Encontrar.")
        '
        'picaccessTA3
        '
        Me.picaccessTA3.AllowDrop = True
        Me.picaccessTA3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA3.Location = New System.Drawing.Point(552, 182)
        Me.picaccessTA3.Name = "picaccessTA3"
        Me.picaccessTA3.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA3.TabIndex = 1559
        Me.picaccessTA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA3, "Entrar La Fotografía a Encontrar.")
        '
        'soundfindTA3
        '
        Me.soundfindTA3.AllowDrop = True
        Me.soundfindTA3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA3.Location = New System.Drawing.Point(412, 182)
        Me.soundfindTA3.Name = "soundfindTA3"
        Me.soundfindTA3.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA3.TabIndex = 1546
        Me.soundfindTA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA3, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA2
        '
        Me.webaccessPageTA2.AllowDrop = True
        Me.webaccessPageTA2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA2.Location = New System.Drawing.Point(692, 102)
        Me.webaccessPageTA2.Name = "webaccessPageTA2"
        Me.webaccessPageTA2.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA2.TabIndex = 1571
        Me.webaccessPageTA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA2, "Entrar Página a Acceder.")
        '
        'appnameTA
        '
        Me.appnameTA.AllowDrop = True
        Me.appnameTA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA.Location = New System.Drawing.Point(272, 18)
        Me.appnameTA.Name = "appnameTA"
        Me.appnameTA.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA.TabIndex = 1531
        Me.appnameTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA, "Correr Aplicación:" & Global.Microsoft.VisualBasic.ChrW(13) & ".")
        '
        'picaccessTA4
        '
        Me.picaccessTA4.AllowDrop = True
        Me.picaccessTA4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA4.Location = New System.Drawing.Point(552, 260)
        Me.picaccessTA4.Name = "picaccessTA4"
        Me.picaccessTA4.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA4.TabIndex = 1560
        Me.picaccessTA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA4, "Entrar La Fotografía a Encontrar.")
        '
        'soundfindTA4
        '
        Me.soundfindTA4.AllowDrop = True
        Me.soundfindTA4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA4.Location = New System.Drawing.Point(412, 260)
        Me.soundfindTA4.Name = "soundfindTA4"
        Me.soundfindTA4.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA4.TabIndex = 1547
        Me.soundfindTA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA4, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA
        '
        Me.webaccessPageTA.AllowDrop = True
        Me.webaccessPageTA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA.Location = New System.Drawing.Point(692, 18)
        Me.webaccessPageTA.Name = "webaccessPageTA"
        Me.webaccessPageTA.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA.TabIndex = 1569
        Me.webaccessPageTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA, "Entrar Página a Acceder." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label96.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label96.Location = New System.Drawing.Point(691, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(68, 11)
        Me.Label96.TabIndex = 1574
        Me.Label96.Text = "Web Page Access"
        '
        'appnameTA3
        '
        Me.appnameTA3.AllowDrop = True
        Me.appnameTA3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA3.Location = New System.Drawing.Point(272, 182)
        Me.appnameTA3.Name = "appnameTA3"
        Me.appnameTA3.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA3.TabIndex = 1533
        Me.appnameTA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA3, "Correr Aplicación.")
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label401.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label401.Location = New System.Drawing.Point(552, 5)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(49, 11)
        Me.Label401.TabIndex = 1573
        Me.Label401.Text = "Find Picture"
        '
        'appnameTA4
        '
        Me.appnameTA4.AllowDrop = True
        Me.appnameTA4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA4.Location = New System.Drawing.Point(272, 260)
        Me.appnameTA4.Name = "appnameTA4"
        Me.appnameTA4.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA4.TabIndex = 1534
        Me.appnameTA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA4, "Correr Aplicación.")
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label402.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label402.Location = New System.Drawing.Point(411, 5)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(56, 11)
        Me.Label402.TabIndex = 1572
        Me.Label402.Text = "Find Selection"
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label403.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label403.Location = New System.Drawing.Point(272, 5)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label403.TabIndex = 1571
        Me.Label403.Text = "Run Application"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.TAinstTimePutter4)
        Me.GroupBox49.Controls.Add(Me.TAinstdatePutter4)
        Me.GroupBox49.Controls.Add(Me.Label234)
        Me.GroupBox49.Controls.Add(Me.Label235)
        Me.GroupBox49.Controls.Add(Me.Label236)
        Me.GroupBox49.Controls.Add(Me.TAtimeBox4)
        Me.GroupBox49.Controls.Add(Me.TaTmeChckBox4)
        Me.GroupBox49.Controls.Add(Me.TAOpTtimeBox4)
        Me.GroupBox49.Controls.Add(Me.Label237)
        Me.GroupBox49.Controls.Add(Me.TaDtChckBox4)
        Me.GroupBox49.Controls.Add(Me.Label238)
        Me.GroupBox49.Controls.Add(Me.TAdateBox4)
        Me.GroupBox49.Controls.Add(Me.TAactionsTbtn4)
        Me.GroupBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox49.ForeColor = System.Drawing.Color.White
        Me.GroupBox49.Location = New System.Drawing.Point(5, 251)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox49.TabIndex = 1533
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Function 4"
        '
        'TAinstTimePutter4
        '
        Me.TAinstTimePutter4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter4.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter4.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter4.Name = "TAinstTimePutter4"
        Me.TAinstTimePutter4.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter4.TabIndex = 1531
        Me.TAinstTimePutter4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter4, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter4
        '
        Me.TAinstdatePutter4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter4.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter4.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter4.Name = "TAinstdatePutter4"
        Me.TAinstdatePutter4.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter4.TabIndex = 1424
        Me.TAinstdatePutter4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter4, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label234.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(214, 19)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(35, 11)
        Me.Label234.TabIndex = 1530
        Me.Label234.Text = "Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label235.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label235.Location = New System.Drawing.Point(6, 17)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(56, 13)
        Me.Label235.TabIndex = 1478
        Me.Label235.Text = "Input date"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label236.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label236.Location = New System.Drawing.Point(109, 18)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(57, 13)
        Me.Label236.TabIndex = 1447
        Me.Label236.Text = "Input Time"
        '
        'TAtimeBox4
        '
        Me.TAtimeBox4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox4.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox4.Name = "TAtimeBox4"
        Me.TAtimeBox4.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox4.TabIndex = 1448
        Me.TAtimeBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox4
        '
        Me.TaTmeChckBox4.AutoSize = True
        Me.TaTmeChckBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox4.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox4.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox4.Name = "TaTmeChckBox4"
        Me.TaTmeChckBox4.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox4.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox4, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaTmeChckBox4.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox4
        '
        Me.TAOpTtimeBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox4.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox4.MaxLength = 2
        Me.TAOpTtimeBox4.Name = "TAOpTtimeBox4"
        Me.TAOpTtimeBox4.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox4.TabIndex = 1453
        Me.TAOpTtimeBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label237.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.White
        Me.Label237.Location = New System.Drawing.Point(66, 19)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(16, 11)
        Me.Label237.TabIndex = 1481
        Me.Label237.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox4
        '
        Me.TaDtChckBox4.AutoSize = True
        Me.TaDtChckBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox4.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox4.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox4.Name = "TaDtChckBox4"
        Me.TaDtChckBox4.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox4.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox4, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaDtChckBox4.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(168, 19)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(16, 11)
        Me.Label238.TabIndex = 1457
        Me.Label238.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox4
        '
        Me.TAdateBox4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox4.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox4.Name = "TAdateBox4"
        Me.TAdateBox4.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox4.TabIndex = 1479
        Me.TAdateBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn4
        '
        Me.TAactionsTbtn4.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn4.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn4.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn4.Name = "TAactionsTbtn4"
        Me.TAactionsTbtn4.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn4.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn4, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn4.UseVisualStyleBackColor = False
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.TAinstTimePutter2)
        Me.GroupBox48.Controls.Add(Me.TAinstdatePutter2)
        Me.GroupBox48.Controls.Add(Me.Label229)
        Me.GroupBox48.Controls.Add(Me.Label230)
        Me.GroupBox48.Controls.Add(Me.Label231)
        Me.GroupBox48.Controls.Add(Me.TAtimeBox2)
        Me.GroupBox48.Controls.Add(Me.TaTmeChckBox2)
        Me.GroupBox48.Controls.Add(Me.TAOpTtimeBox2)
        Me.GroupBox48.Controls.Add(Me.Label232)
        Me.GroupBox48.Controls.Add(Me.TaDtChckBox2)
        Me.GroupBox48.Controls.Add(Me.Label233)
        Me.GroupBox48.Controls.Add(Me.TAdateBox2)
        Me.GroupBox48.Controls.Add(Me.TAactionsTbtn2)
        Me.GroupBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox48.ForeColor = System.Drawing.Color.White
        Me.GroupBox48.Location = New System.Drawing.Point(5, 92)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox48.TabIndex = 1446
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Function 2"
        '
        'TAinstTimePutter2
        '
        Me.TAinstTimePutter2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter2.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter2.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter2.Name = "TAinstTimePutter2"
        Me.TAinstTimePutter2.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter2.TabIndex = 1531
        Me.TAinstTimePutter2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter2, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter2
        '
        Me.TAinstdatePutter2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter2.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter2.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter2.Name = "TAinstdatePutter2"
        Me.TAinstdatePutter2.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter2.TabIndex = 1424
        Me.TAinstdatePutter2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter2, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label229.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(214, 19)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(35, 11)
        Me.Label229.TabIndex = 1530
        Me.Label229.Text = "Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label230.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label230.Location = New System.Drawing.Point(6, 18)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(56, 13)
        Me.Label230.TabIndex = 1478
        Me.Label230.Text = "Input date"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label231.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label231.Location = New System.Drawing.Point(109, 18)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(57, 13)
        Me.Label231.TabIndex = 1447
        Me.Label231.Text = "Input Time"
        '
        'TAtimeBox2
        '
        Me.TAtimeBox2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox2.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox2.Name = "TAtimeBox2"
        Me.TAtimeBox2.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox2.TabIndex = 1448
        Me.TAtimeBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox2
        '
        Me.TaTmeChckBox2.AutoSize = True
        Me.TaTmeChckBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox2.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox2.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox2.Name = "TaTmeChckBox2"
        Me.TaTmeChckBox2.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox2.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox2, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaTmeChckBox2.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox2
        '
        Me.TAOpTtimeBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox2.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox2.MaxLength = 2
        Me.TAOpTtimeBox2.Name = "TAOpTtimeBox2"
        Me.TAOpTtimeBox2.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox2.TabIndex = 1453
        Me.TAOpTtimeBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label232.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.White
        Me.Label232.Location = New System.Drawing.Point(66, 19)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(16, 11)
        Me.Label232.TabIndex = 1481
        Me.Label232.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox2
        '
        Me.TaDtChckBox2.AutoSize = True
        Me.TaDtChckBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox2.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox2.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox2.Name = "TaDtChckBox2"
        Me.TaDtChckBox2.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox2.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox2, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaDtChckBox2.UseVisualStyleBackColor = True
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.White
        Me.Label233.Location = New System.Drawing.Point(168, 19)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(16, 11)
        Me.Label233.TabIndex = 1457
        Me.Label233.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox2
        '
        Me.TAdateBox2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox2.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox2.Name = "TAdateBox2"
        Me.TAdateBox2.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox2.TabIndex = 1479
        Me.TAdateBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn2
        '
        Me.TAactionsTbtn2.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn2.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn2.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn2.Name = "TAactionsTbtn2"
        Me.TAactionsTbtn2.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn2.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn2, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn2.UseVisualStyleBackColor = False
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.TAinstTimePutter3)
        Me.GroupBox50.Controls.Add(Me.TAinstdatePutter3)
        Me.GroupBox50.Controls.Add(Me.Label239)
        Me.GroupBox50.Controls.Add(Me.Label240)
        Me.GroupBox50.Controls.Add(Me.Label241)
        Me.GroupBox50.Controls.Add(Me.TAtimeBox3)
        Me.GroupBox50.Controls.Add(Me.TaTmeChckBox3)
        Me.GroupBox50.Controls.Add(Me.TAOpTtimeBox3)
        Me.GroupBox50.Controls.Add(Me.Label242)
        Me.GroupBox50.Controls.Add(Me.TaDtChckBox3)
        Me.GroupBox50.Controls.Add(Me.Label243)
        Me.GroupBox50.Controls.Add(Me.TAdateBox3)
        Me.GroupBox50.Controls.Add(Me.TAactionsTbtn3)
        Me.GroupBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox50.ForeColor = System.Drawing.Color.White
        Me.GroupBox50.Location = New System.Drawing.Point(5, 172)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox50.TabIndex = 1532
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Function 3"
        '
        'TAinstTimePutter3
        '
        Me.TAinstTimePutter3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter3.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter3.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter3.Name = "TAinstTimePutter3"
        Me.TAinstTimePutter3.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter3.TabIndex = 1531
        Me.TAinstTimePutter3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter3, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter3
        '
        Me.TAinstdatePutter3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter3.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter3.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter3.Name = "TAinstdatePutter3"
        Me.TAinstdatePutter3.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter3.TabIndex = 1424
        Me.TAinstdatePutter3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter3, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label239.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.White
        Me.Label239.Location = New System.Drawing.Point(214, 19)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(35, 11)
        Me.Label239.TabIndex = 1530
        Me.Label239.Text = "Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label240.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label240.Location = New System.Drawing.Point(6, 17)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(56, 13)
        Me.Label240.TabIndex = 1478
        Me.Label240.Text = "Input date"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label241.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label241.Location = New System.Drawing.Point(109, 18)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(57, 13)
        Me.Label241.TabIndex = 1447
        Me.Label241.Text = "Input Time"
        '
        'TAtimeBox3
        '
        Me.TAtimeBox3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox3.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox3.Name = "TAtimeBox3"
        Me.TAtimeBox3.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox3.TabIndex = 1448
        Me.TAtimeBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox3
        '
        Me.TaTmeChckBox3.AutoSize = True
        Me.TaTmeChckBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox3.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox3.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox3.Name = "TaTmeChckBox3"
        Me.TaTmeChckBox3.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox3.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox3, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaTmeChckBox3.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox3
        '
        Me.TAOpTtimeBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox3.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox3.MaxLength = 2
        Me.TAOpTtimeBox3.Name = "TAOpTtimeBox3"
        Me.TAOpTtimeBox3.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox3.TabIndex = 1453
        Me.TAOpTtimeBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label242.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.White
        Me.Label242.Location = New System.Drawing.Point(66, 19)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(16, 11)
        Me.Label242.TabIndex = 1481
        Me.Label242.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox3
        '
        Me.TaDtChckBox3.AutoSize = True
        Me.TaDtChckBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox3.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox3.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox3.Name = "TaDtChckBox3"
        Me.TaDtChckBox3.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox3.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox3, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar.")
        Me.TaDtChckBox3.UseVisualStyleBackColor = True
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(168, 19)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(16, 11)
        Me.Label243.TabIndex = 1457
        Me.Label243.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox3
        '
        Me.TAdateBox3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox3.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox3.Name = "TAdateBox3"
        Me.TAdateBox3.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox3.TabIndex = 1479
        Me.TAdateBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn3
        '
        Me.TAactionsTbtn3.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn3.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn3.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn3.Name = "TAactionsTbtn3"
        Me.TAactionsTbtn3.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn3.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn3, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones.")
        Me.TAactionsTbtn3.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TAinstTimePutter1)
        Me.GroupBox4.Controls.Add(Me.TAinstdatePutter1)
        Me.GroupBox4.Controls.Add(Me.Label102)
        Me.GroupBox4.Controls.Add(Me.Label107)
        Me.GroupBox4.Controls.Add(Me.Label111)
        Me.GroupBox4.Controls.Add(Me.TAtimeBox1)
        Me.GroupBox4.Controls.Add(Me.TaTmeChckBox1)
        Me.GroupBox4.Controls.Add(Me.TAOpTtimeBox1)
        Me.GroupBox4.Controls.Add(Me.Label227)
        Me.GroupBox4.Controls.Add(Me.TaDtChckBox1)
        Me.GroupBox4.Controls.Add(Me.Label228)
        Me.GroupBox4.Controls.Add(Me.TAdateBox1)
        Me.GroupBox4.Controls.Add(Me.TAactionsTbtn1)
        Me.GroupBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(5, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox4.TabIndex = 1445
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Function 1"
        '
        'TAinstTimePutter1
        '
        Me.TAinstTimePutter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter1.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter1.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter1.Name = "TAinstTimePutter1"
        Me.TAinstTimePutter1.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter1.TabIndex = 1531
        Me.TAinstTimePutter1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter1, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Hora Actual.")
        '
        'TAinstdatePutter1
        '
        Me.TAinstdatePutter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter1.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter1.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter1.Name = "TAinstdatePutter1"
        Me.TAinstdatePutter1.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter1.TabIndex = 1424
        Me.TAinstdatePutter1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter1, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User la Fecha de Hoy.")
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label102.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(214, 19)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(35, 11)
        Me.Label102.TabIndex = 1530
        Me.Label102.Text = "Actions:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label107.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label107.Location = New System.Drawing.Point(6, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 13)
    End Sub

End Class
