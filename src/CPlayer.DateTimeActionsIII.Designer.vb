Option Compare Text

Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart59()
        '
        'Label467
        '
        Me.Label467.Location = New System.Drawing.Point(272, 170)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label467.TabIndex = 1673
        Me.Label467.Text = "Run Application"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label468.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label468.Location = New System.Drawing.Point(691, 90)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(68, 11)
        Me.Label468.TabIndex = 1672
        Me.Label468.Text = "Web Page Access"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label469.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label469.Location = New System.Drawing.Point(552, 90)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(49, 11)
        Me.Label469.TabIndex = 1671
        Me.Label469.Text = "Find Picture"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label470.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label470.Location = New System.Drawing.Point(411, 90)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(56, 11)
        Me.Label470.TabIndex = 1670
        Me.Label470.Text = "Find Selection"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label471.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label471.Location = New System.Drawing.Point(272, 90)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label471.TabIndex = 1669
        Me.Label471.Text = "Run Application"
        '
        'RemindMeTBoxTA9
        '
        Me.RemindMeTBoxTA9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA9.Location = New System.Drawing.Point(613, 45)
        Me.RemindMeTBoxTA9.Name = "RemindMeTBoxTA9"
        Me.RemindMeTBoxTA9.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA9.TabIndex = 1667
        Me.RemindMeTBoxTA9.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA9, "Entrar Recordatorio.")
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label472.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label472.Location = New System.Drawing.Point(691, 5)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(68, 11)
        Me.Label472.TabIndex = 1666
        Me.Label472.Text = "Web Page Access"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label473.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label473.Location = New System.Drawing.Point(551, 57)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(49, 11)
        Me.Label473.TabIndex = 1663
        Me.Label473.Text = "Remind Me:"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label474.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label474.Location = New System.Drawing.Point(272, 45)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(28, 11)
        Me.Label474.TabIndex = 1662
        Me.Label474.Text = "E-Mail"
        '
        'txtUsernameTA9
        '
        Me.txtUsernameTA9.AllowDrop = True
        Me.txtUsernameTA9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA9.Location = New System.Drawing.Point(272, 57)
        Me.txtUsernameTA9.Name = "txtUsernameTA9"
        Me.txtUsernameTA9.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA9.TabIndex = 1659
        Me.txtUsernameTA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA9, "Entrar Correo Electrónico.")
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label475.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label475.Location = New System.Drawing.Point(552, 5)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(49, 11)
        Me.Label475.TabIndex = 1665
        Me.Label475.Text = "Find Picture"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label476.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label476.Location = New System.Drawing.Point(411, 5)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(56, 11)
        Me.Label476.TabIndex = 1660
        Me.Label476.Text = "Find Selection"
        '
        'appnameTA10
        '
        Me.appnameTA10.AllowDrop = True
        Me.appnameTA10.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA10.Location = New System.Drawing.Point(272, 102)
        Me.appnameTA10.Name = "appnameTA10"
        Me.appnameTA10.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA10.TabIndex = 1642
        Me.appnameTA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA10, "Correr Aplicación.")
        '
        'appnameTA12
        '
        Me.appnameTA12.AllowDrop = True
        Me.appnameTA12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA12.Location = New System.Drawing.Point(272, 260)
        Me.appnameTA12.Name = "appnameTA12"
        Me.appnameTA12.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA12.TabIndex = 1644
        Me.appnameTA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA12, "Correr Aplicación.")
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label477.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label477.Location = New System.Drawing.Point(272, 5)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEUP, 11)
        Me.Label477.TabIndex = 1658
        Me.Label477.Text = "Run Application"
        '
        'appnameTA11
        '
        Me.appnameTA11.AllowDrop = True
        Me.appnameTA11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA11.Location = New System.Drawing.Point(272, 182)
        Me.appnameTA11.Name = "appnameTA11"
        Me.appnameTA11.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA11.TabIndex = 1643
        Me.appnameTA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA11, "Correr Aplicación.")
        '
        'appnameTA9
        '
        Me.appnameTA9.AllowDrop = True
        Me.appnameTA9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appnameTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appnameTA9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appnameTA9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.appnameTA9.Location = New System.Drawing.Point(272, 18)
        Me.appnameTA9.Name = "appnameTA9"
        Me.appnameTA9.Size = New System.Drawing.Size(130, 22)
        Me.appnameTA9.TabIndex = 1641
        Me.appnameTA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.appnameTA9, "Correr Aplicación.")
        '
        'soundfindTA11
        '
        Me.soundfindTA11.AllowDrop = True
        Me.soundfindTA11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA11.Location = New System.Drawing.Point(412, 182)
        Me.soundfindTA11.Name = "soundfindTA11"
        Me.soundfindTA11.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA11.TabIndex = 1647
        Me.soundfindTA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA11, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA12
        '
        Me.webaccessPageTA12.AllowDrop = True
        Me.webaccessPageTA12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA12.Location = New System.Drawing.Point(692, 260)
        Me.webaccessPageTA12.Name = "webaccessPageTA12"
        Me.webaccessPageTA12.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA12.TabIndex = 1656
        Me.webaccessPageTA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA12, "Entrar Página a Acceder.")
        '
        'soundfindTA12
        '
        Me.soundfindTA12.AllowDrop = True
        Me.soundfindTA12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA12.Location = New System.Drawing.Point(412, 260)
        Me.soundfindTA12.Name = "soundfindTA12"
        Me.soundfindTA12.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA12.TabIndex = 1648
        Me.soundfindTA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA12, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA11
        '
        Me.webaccessPageTA11.AllowDrop = True
        Me.webaccessPageTA11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA11.Location = New System.Drawing.Point(692, 182)
        Me.webaccessPageTA11.Name = "webaccessPageTA11"
        Me.webaccessPageTA11.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA11.TabIndex = 1655
        Me.webaccessPageTA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA11, "Entrar Página a Acceder.")
        '
        'soundfindTA9
        '
        Me.soundfindTA9.AllowDrop = True
        Me.soundfindTA9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA9.Location = New System.Drawing.Point(412, 18)
        Me.soundfindTA9.Name = "soundfindTA9"
        Me.soundfindTA9.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA9.TabIndex = 1645
        Me.soundfindTA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA9, "Entrar Selección a Encontrar.")
        '
        'webaccessPageTA10
        '
        Me.webaccessPageTA10.AllowDrop = True
        Me.webaccessPageTA10.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA10.Location = New System.Drawing.Point(692, 102)
        Me.webaccessPageTA10.Name = "webaccessPageTA10"
        Me.webaccessPageTA10.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA10.TabIndex = 1654
        Me.webaccessPageTA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA10, "Entrar Página a Acceder.")
        '
        'webaccessPageTA9
        '
        Me.webaccessPageTA9.AllowDrop = True
        Me.webaccessPageTA9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.webaccessPageTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webaccessPageTA9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webaccessPageTA9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.webaccessPageTA9.Location = New System.Drawing.Point(692, 18)
        Me.webaccessPageTA9.Name = "webaccessPageTA9"
        Me.webaccessPageTA9.Size = New System.Drawing.Size(148, 22)
        Me.webaccessPageTA9.TabIndex = 1653
        Me.webaccessPageTA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.webaccessPageTA9, "Entrar Página a Acceder.")
        '
        'soundfindTA10
        '
        Me.soundfindTA10.AllowDrop = True
        Me.soundfindTA10.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.soundfindTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundfindTA10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundfindTA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfindTA10.Location = New System.Drawing.Point(412, 102)
        Me.soundfindTA10.Name = "soundfindTA10"
        Me.soundfindTA10.Size = New System.Drawing.Size(130, 22)
        Me.soundfindTA10.TabIndex = 1646
        Me.soundfindTA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.soundfindTA10, "Entrar Selección a Encontrar.")
        '
        'picaccessTA11
        '
        Me.picaccessTA11.AllowDrop = True
        Me.picaccessTA11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA11.Location = New System.Drawing.Point(552, 182)
        Me.picaccessTA11.Name = "picaccessTA11"
        Me.picaccessTA11.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA11.TabIndex = 1651
        Me.picaccessTA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA11, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA9
        '
        Me.picaccessTA9.AllowDrop = True
        Me.picaccessTA9.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA9.Location = New System.Drawing.Point(552, 18)
        Me.picaccessTA9.Name = "picaccessTA9"
        Me.picaccessTA9.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA9.TabIndex = 1649
        Me.picaccessTA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA9, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA12
        '
        Me.picaccessTA12.AllowDrop = True
        Me.picaccessTA12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA12.Location = New System.Drawing.Point(552, 260)
        Me.picaccessTA12.Name = "picaccessTA12"
        Me.picaccessTA12.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA12.TabIndex = 1652
        Me.picaccessTA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA12, "Entrar La Fotografía a Encontrar.")
        '
        'picaccessTA10
        '
        Me.picaccessTA10.AllowDrop = True
        Me.picaccessTA10.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picaccessTA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picaccessTA10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picaccessTA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.picaccessTA10.Location = New System.Drawing.Point(552, 102)
        Me.picaccessTA10.Name = "picaccessTA10"
        Me.picaccessTA10.Size = New System.Drawing.Size(130, 22)
        Me.picaccessTA10.TabIndex = 1650
        Me.picaccessTA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.picaccessTA10, "Entrar La Fotografía a Encontrar.")
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.TAinstTimePutter12)
        Me.GroupBox55.Controls.Add(Me.TAinstdatePutter12)
        Me.GroupBox55.Controls.Add(Me.Label264)
        Me.GroupBox55.Controls.Add(Me.Label265)
        Me.GroupBox55.Controls.Add(Me.Label266)
        Me.GroupBox55.Controls.Add(Me.TAtimeBox12)
        Me.GroupBox55.Controls.Add(Me.TaTmeChckBox12)
        Me.GroupBox55.Controls.Add(Me.TAOpTtimeBox12)
        Me.GroupBox55.Controls.Add(Me.Label267)
        Me.GroupBox55.Controls.Add(Me.TaDtChckBox12)
        Me.GroupBox55.Controls.Add(Me.Label268)
        Me.GroupBox55.Controls.Add(Me.TAdateBox12)
        Me.GroupBox55.Controls.Add(Me.TAactionsTbtn12)
        Me.GroupBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox55.ForeColor = System.Drawing.Color.White
        Me.GroupBox55.Location = New System.Drawing.Point(5, 251)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox55.TabIndex = 1541
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Function 12"
        '
        'TAinstTimePutter12
        '
        Me.TAinstTimePutter12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter12.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter12.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter12.Name = "TAinstTimePutter12"
        Me.TAinstTimePutter12.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter12.TabIndex = 1531
        Me.TAinstTimePutter12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter12, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Hora Actual.")
        '
        'TAinstdatePutter12
        '
        Me.TAinstdatePutter12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter12.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter12.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter12.Name = "TAinstdatePutter12"
        Me.TAinstdatePutter12.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter12.TabIndex = 1424
        Me.TAinstdatePutter12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter12, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label264.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Location = New System.Drawing.Point(214, 19)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(35, 11)
        Me.Label264.TabIndex = 1530
        Me.Label264.Text = "Actions:"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label265.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label265.Location = New System.Drawing.Point(6, 18)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(56, 13)
        Me.Label265.TabIndex = 1478
        Me.Label265.Text = "Input date"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label266.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label266.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label266.Location = New System.Drawing.Point(109, 18)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(57, 13)
        Me.Label266.TabIndex = 1447
        Me.Label266.Text = "Input Time"
        '
        'TAtimeBox12
        '
        Me.TAtimeBox12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox12.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox12.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox12.Name = "TAtimeBox12"
        Me.TAtimeBox12.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox12.TabIndex = 1448
        Me.TAtimeBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox12
        '
        Me.TaTmeChckBox12.AutoSize = True
        Me.TaTmeChckBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox12.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox12.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox12.Name = "TaTmeChckBox12"
        Me.TaTmeChckBox12.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox12.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox12, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaTmeChckBox12.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox12
        '
        Me.TAOpTtimeBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox12.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox12.MaxLength = 2
        Me.TAOpTtimeBox12.Name = "TAOpTtimeBox12"
        Me.TAOpTtimeBox12.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox12.TabIndex = 1453
        Me.TAOpTtimeBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label267.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(66, 19)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(16, 11)
        Me.Label267.TabIndex = 1481
        Me.Label267.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox12
        '
        Me.TaDtChckBox12.AutoSize = True
        Me.TaDtChckBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox12.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox12.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox12.Name = "TaDtChckBox12"
        Me.TaDtChckBox12.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox12.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox12, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaDtChckBox12.UseVisualStyleBackColor = True
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label268.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Location = New System.Drawing.Point(168, 19)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(16, 11)
        Me.Label268.TabIndex = 1457
        Me.Label268.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox12
        '
        Me.TAdateBox12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox12.ForeColor = System.Drawing.Color.White
        Me.TAdateBox12.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox12.Name = "TAdateBox12"
        Me.TAdateBox12.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox12.TabIndex = 1479
        Me.TAdateBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn12
        '
        Me.TAactionsTbtn12.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn12.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn12.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn12.Name = "TAactionsTbtn12"
        Me.TAactionsTbtn12.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn12.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn12, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú" & _
        " de Opciones en Acciones.")
        Me.TAactionsTbtn12.UseVisualStyleBackColor = False
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.TAinstTimePutter9)
        Me.GroupBox58.Controls.Add(Me.TAinstdatePutter9)
        Me.GroupBox58.Controls.Add(Me.Label279)
        Me.GroupBox58.Controls.Add(Me.Label280)
        Me.GroupBox58.Controls.Add(Me.Label281)
        Me.GroupBox58.Controls.Add(Me.TAtimeBox9)
        Me.GroupBox58.Controls.Add(Me.TaTmeChckBox9)
        Me.GroupBox58.Controls.Add(Me.TAOpTtimeBox9)
        Me.GroupBox58.Controls.Add(Me.Label282)
        Me.GroupBox58.Controls.Add(Me.TaDtChckBox9)
        Me.GroupBox58.Controls.Add(Me.Label283)
        Me.GroupBox58.Controls.Add(Me.TAdateBox9)
        Me.GroupBox58.Controls.Add(Me.TAactionsTbtn9)
        Me.GroupBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox58.ForeColor = System.Drawing.Color.White
        Me.GroupBox58.Location = New System.Drawing.Point(5, 10)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox58.TabIndex = 1538
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Function 9"
        '
        'TAinstTimePutter9
        '
        Me.TAinstTimePutter9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter9.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter9.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter9.Name = "TAinstTimePutter9"
        Me.TAinstTimePutter9.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter9.TabIndex = 1531
        Me.TAinstTimePutter9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter9, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Hora Actual.")
        '
        'TAinstdatePutter9
        '
        Me.TAinstdatePutter9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter9.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter9.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter9.Name = "TAinstdatePutter9"
        Me.TAinstdatePutter9.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter9.TabIndex = 1424
        Me.TAinstdatePutter9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter9, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label279.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.White
        Me.Label279.Location = New System.Drawing.Point(214, 19)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(35, 11)
        Me.Label279.TabIndex = 1530
        Me.Label279.Text = "Actions:"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label280.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label280.Location = New System.Drawing.Point(6, 18)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(56, 13)
        Me.Label280.TabIndex = 1478
        Me.Label280.Text = "Input date"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label281.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label281.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label281.Location = New System.Drawing.Point(109, 18)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(57, 13)
        Me.Label281.TabIndex = 1447
        Me.Label281.Text = "Input Time"
        '
        'TAtimeBox9
        '
        Me.TAtimeBox9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox9.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox9.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox9.Name = "TAtimeBox9"
        Me.TAtimeBox9.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox9.TabIndex = 1448
        Me.TAtimeBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox9
        '
        Me.TaTmeChckBox9.AutoSize = True
        Me.TaTmeChckBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox9.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox9.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox9.Name = "TaTmeChckBox9"
        Me.TaTmeChckBox9.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox9.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox9, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaTmeChckBox9.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox9
        '
        Me.TAOpTtimeBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox9.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox9.MaxLength = 2
        Me.TAOpTtimeBox9.Name = "TAOpTtimeBox9"
        Me.TAOpTtimeBox9.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox9.TabIndex = 1453
        Me.TAOpTtimeBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label282.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label282.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.White
        Me.Label282.Location = New System.Drawing.Point(66, 19)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(16, 11)
        Me.Label282.TabIndex = 1481
        Me.Label282.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox9
        '
        Me.TaDtChckBox9.AutoSize = True
        Me.TaDtChckBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox9.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox9.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox9.Name = "TaDtChckBox9"
        Me.TaDtChckBox9.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox9.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox9, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaDtChckBox9.UseVisualStyleBackColor = True
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label283.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.White
        Me.Label283.Location = New System.Drawing.Point(168, 19)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(16, 11)
        Me.Label283.TabIndex = 1457
        Me.Label283.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox9
        '
        Me.TAdateBox9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox9.ForeColor = System.Drawing.Color.White
        Me.TAdateBox9.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox9.Name = "TAdateBox9"
        Me.TAdateBox9.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox9.TabIndex = 1479
        Me.TAdateBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn9
        '
        Me.TAactionsTbtn9.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn9.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn9.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn9.Name = "TAactionsTbtn9"
        Me.TAactionsTbtn9.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn9.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn9, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú" & _
        " de Opciones en Acciones.")
        Me.TAactionsTbtn9.UseVisualStyleBackColor = False
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.TAinstTimePutter11)
        Me.GroupBox57.Controls.Add(Me.TAinstdatePutter11)
        Me.GroupBox57.Controls.Add(Me.Label274)
        Me.GroupBox57.Controls.Add(Me.Label275)
        Me.GroupBox57.Controls.Add(Me.Label276)
        Me.GroupBox57.Controls.Add(Me.TAtimeBox11)
        Me.GroupBox57.Controls.Add(Me.TaTmeChckBox11)
        Me.GroupBox57.Controls.Add(Me.TAOpTtimeBox11)
        Me.GroupBox57.Controls.Add(Me.Label277)
        Me.GroupBox57.Controls.Add(Me.TaDtChckBox11)
        Me.GroupBox57.Controls.Add(Me.Label278)
        Me.GroupBox57.Controls.Add(Me.TAdateBox11)
        Me.GroupBox57.Controls.Add(Me.TAactionsTbtn11)
        Me.GroupBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox57.ForeColor = System.Drawing.Color.White
        Me.GroupBox57.Location = New System.Drawing.Point(5, 172)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(261, 71)
        Me.GroupBox57.TabIndex = 1540
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Function 11"
        '
        'TAinstTimePutter11
        '
        Me.TAinstTimePutter11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter11.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter11.Location = New System.Drawing.Point(199, 44)
        Me.TAinstTimePutter11.Name = "TAinstTimePutter11"
        Me.TAinstTimePutter11.Size = New System.Drawing.Size(10, 10)
        Me.TAinstTimePutter11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter11.TabIndex = 1531
        Me.TAinstTimePutter11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter11, "Use Current Time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Hora Actual.")
        '
        'TAinstdatePutter11
        '
        Me.TAinstdatePutter11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter11.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter11.Location = New System.Drawing.Point(95, 44)
        Me.TAinstdatePutter11.Name = "TAinstdatePutter11"
        Me.TAinstdatePutter11.Size = New System.Drawing.Size(10, 10)
        Me.TAinstdatePutter11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter11.TabIndex = 1424
        Me.TAinstdatePutter11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter11, "Use Current Date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use" & _
        "r la Fecha de Hoy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label274.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.White
        Me.Label274.Location = New System.Drawing.Point(214, 19)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(35, 11)
        Me.Label274.TabIndex = 1530
        Me.Label274.Text = "Actions:"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label275.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label275.Location = New System.Drawing.Point(6, 18)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(56, 13)
        Me.Label275.TabIndex = 1478
        Me.Label275.Text = "Input date"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label276.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label276.Location = New System.Drawing.Point(109, 18)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(57, 13)
        Me.Label276.TabIndex = 1447
        Me.Label276.Text = "Input Time"
        '
        'TAtimeBox11
        '
        Me.TAtimeBox11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAtimeBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAtimeBox11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtimeBox11.ForeColor = System.Drawing.Color.White
        Me.TAtimeBox11.Location = New System.Drawing.Point(106, 35)
        Me.TAtimeBox11.Name = "TAtimeBox11"
        Me.TAtimeBox11.Size = New System.Drawing.Size(91, 27)
        Me.TAtimeBox11.TabIndex = 1448
        Me.TAtimeBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaTmeChckBox11
        '
        Me.TaTmeChckBox11.AutoSize = True
        Me.TaTmeChckBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaTmeChckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaTmeChckBox11.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox11.Location = New System.Drawing.Point(186, 20)
        Me.TaTmeChckBox11.Name = "TaTmeChckBox11"
        Me.TaTmeChckBox11.Size = New System.Drawing.Size(12, 11)
        Me.TaTmeChckBox11.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TaTmeChckBox11, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaTmeChckBox11.UseVisualStyleBackColor = True
        '
        'TAOpTtimeBox11
        '
        Me.TAOpTtimeBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOpTtimeBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOpTtimeBox11.Location = New System.Drawing.Point(214, 38)
        Me.TAOpTtimeBox11.MaxLength = 2
        Me.TAOpTtimeBox11.Name = "TAOpTtimeBox11"
        Me.TAOpTtimeBox11.Size = New System.Drawing.Size(19, 21)
        Me.TAOpTtimeBox11.TabIndex = 1453
        Me.TAOpTtimeBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label277.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.White
        Me.Label277.Location = New System.Drawing.Point(66, 19)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(16, 11)
        Me.Label277.TabIndex = 1481
        Me.Label277.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TaDtChckBox11
        '
        Me.TaDtChckBox11.AutoSize = True
        Me.TaDtChckBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TaDtChckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaDtChckBox11.ForeColor = System.Drawing.Color.White
        Me.TaDtChckBox11.Location = New System.Drawing.Point(84, 20)
        Me.TaDtChckBox11.Name = "TaDtChckBox11"
        Me.TaDtChckBox11.Size = New System.Drawing.Size(12, 11)
        Me.TaDtChckBox11.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.TaDtChckBox11, "Select to Activate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _
        "cionar para Activar.")
        Me.TaDtChckBox11.UseVisualStyleBackColor = True
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label278.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.Location = New System.Drawing.Point(168, 19)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(16, 11)
        Me.Label278.TabIndex = 1457
        Me.Label278.Text = "AF:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAdateBox11
        '
        Me.TAdateBox11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TAdateBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAdateBox11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAdateBox11.ForeColor = System.Drawing.Color.White
        Me.TAdateBox11.Location = New System.Drawing.Point(5, 35)
        Me.TAdateBox11.Name = "TAdateBox11"
        Me.TAdateBox11.Size = New System.Drawing.Size(89, 27)
        Me.TAdateBox11.TabIndex = 1479
        Me.TAdateBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAactionsTbtn11
        '
        Me.TAactionsTbtn11.BackColor = System.Drawing.Color.LawnGreen
        Me.TAactionsTbtn11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAactionsTbtn11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAactionsTbtn11.Image = My.Resources.Resources.bullet_add_1
        Me.TAactionsTbtn11.Location = New System.Drawing.Point(237, 40)
        Me.TAactionsTbtn11.Name = "TAactionsTbtn11"
        Me.TAactionsTbtn11.Size = New System.Drawing.Size(16, 17)
        Me.TAactionsTbtn11.TabIndex = 1441
        Me.ToolTip2.SetToolTip(Me.TAactionsTbtn11, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú" & _
        " de Opciones en Acciones.")
        Me.TAactionsTbtn11.UseVisualStyleBackColor = False
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.TAinstTimePutter10)
        Me.GroupBox56.Controls.Add(Me.TAinstdatePutter10)
        Me.GroupBox56.Controls.Add(Me.Label269)
        Me.GroupBox56.Controls.Add(Me.Label270)
        Me.GroupBox56.Controls.Add(Me.Label271)
        Me.GroupBox56.Controls.Add(Me.TAtimeBox10)
        Me.GroupBox56.Controls.Add(Me.TaTmeChckBox10)
        Me.GroupBox56.Controls.Add(Me.TAOpTtimeBox10)
        Me.GroupBox56.Controls.Add(Me.Label272)
        Me.GroupBox56.Controls.Add(Me.TaDtChckBox10)
    End Sub

End Class
