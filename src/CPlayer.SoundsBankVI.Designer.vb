Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart49()
        '
        'ListBoxK3
        '
        Me.ListBoxK3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxK3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxK3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxK3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxK3.ForeColor = System.Drawing.Color.White
        Me.ListBoxK3.FormattingEnabled = True
        Me.ListBoxK3.Location = New System.Drawing.Point(49, 253)
        Me.ListBoxK3.Name = "ListBoxK3"
        Me.ListBoxK3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxK3.TabIndex = 1683
        '
        'ListBoxL3
        '
        Me.ListBoxL3.AccessibleDescription = ""
        Me.ListBoxL3.AllowDrop = True
        Me.ListBoxL3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxL3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxL3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxL3.ForeColor = System.Drawing.Color.White
        Me.ListBoxL3.FormattingEnabled = True
        Me.ListBoxL3.Location = New System.Drawing.Point(49, 276)
        Me.ListBoxL3.Name = "ListBoxL3"
        Me.ListBoxL3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxL3.TabIndex = 1684
        '
        'ListBoxM3
        '
        Me.ListBoxM3.AccessibleDescription = ""
        Me.ListBoxM3.AllowDrop = True
        Me.ListBoxM3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxM3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxM3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxM3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxM3.ForeColor = System.Drawing.Color.White
        Me.ListBoxM3.FormattingEnabled = True
        Me.ListBoxM3.Location = New System.Drawing.Point(49, 299)
        Me.ListBoxM3.Name = "ListBoxM3"
        Me.ListBoxM3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxM3.TabIndex = 1685
        '
        'TabPage39
        '
        Me.TabPage39.BackColor = System.Drawing.Color.Black
        Me.TabPage39.Controls.Add(Me.ListBoxN3)
        Me.TabPage39.Controls.Add(Me.Label385)
        Me.TabPage39.Controls.Add(Me.Label384)
        Me.TabPage39.Controls.Add(Me.Label383)
        Me.TabPage39.Controls.Add(Me.Label382)
        Me.TabPage39.Controls.Add(Me.Label381)
        Me.TabPage39.Controls.Add(Me.Label380)
        Me.TabPage39.Controls.Add(Me.Label379)
        Me.TabPage39.Controls.Add(Me.Label378)
        Me.TabPage39.Controls.Add(Me.Label377)
        Me.TabPage39.Controls.Add(Me.Label376)
        Me.TabPage39.Controls.Add(Me.Label375)
        Me.TabPage39.Controls.Add(Me.Label374)
        Me.TabPage39.Controls.Add(Me.ListBoxZ3)
        Me.TabPage39.Controls.Add(Me.Label373)
        Me.TabPage39.Controls.Add(Me.ListBoxY3)
        Me.TabPage39.Controls.Add(Me.listboxbtnT3)
        Me.TabPage39.Controls.Add(Me.listboxbtnU3)
        Me.TabPage39.Controls.Add(Me.ListBoxX3)
        Me.TabPage39.Controls.Add(Me.listboxbtnV3)
        Me.TabPage39.Controls.Add(Me.ListBoxW3)
        Me.TabPage39.Controls.Add(Me.listboxbtnW3)
        Me.TabPage39.Controls.Add(Me.ListBoxV3)
        Me.TabPage39.Controls.Add(Me.listboxbtnX3)
        Me.TabPage39.Controls.Add(Me.listboxbtnY3)
        Me.TabPage39.Controls.Add(Me.ListBoxU3)
        Me.TabPage39.Controls.Add(Me.listboxbtnZ3)
        Me.TabPage39.Controls.Add(Me.SoundsResetNZ3)
        Me.TabPage39.Controls.Add(Me.ListBoxT3)
        Me.TabPage39.Controls.Add(Me.Label356)
        Me.TabPage39.Controls.Add(Me.listboxbtnN3)
        Me.TabPage39.Controls.Add(Me.ListBoxS3)
        Me.TabPage39.Controls.Add(Me.listboxbtnO3)
        Me.TabPage39.Controls.Add(Me.listboxbtnP3)
        Me.TabPage39.Controls.Add(Me.ListBoxR3)
        Me.TabPage39.Controls.Add(Me.listboxbtnQ3)
        Me.TabPage39.Controls.Add(Me.listboxbtnR3)
        Me.TabPage39.Controls.Add(Me.ListBoxQ3)
        Me.TabPage39.Controls.Add(Me.listboxbtnS3)
        Me.TabPage39.Controls.Add(Me.ListBoxP3)
        Me.TabPage39.Controls.Add(Me.ListBoxO3)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(851, 374)
        Me.TabPage39.TabIndex = 5
        Me.TabPage39.Text = "Sounds Bank VI"
        Me.ToolTip2.SetToolTip(Me.TabPage39, "Banco de Sonidos VI.")
        '
        'ListBoxN3
        '
        Me.ListBoxN3.AccessibleDescription = ""
        Me.ListBoxN3.AllowDrop = True
        Me.ListBoxN3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxN3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxN3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxN3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxN3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxN3.ForeColor = System.Drawing.Color.White
        Me.ListBoxN3.FormattingEnabled = True
        Me.ListBoxN3.Location = New System.Drawing.Point(49, 23)
        Me.ListBoxN3.Name = "ListBoxN3"
        Me.ListBoxN3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxN3.TabIndex = 1713
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.White
        Me.Label385.Location = New System.Drawing.Point(6, 24)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(23, 13)
        Me.Label385.TabIndex = 1738
        Me.Label385.Text = "N3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.White
        Me.Label384.Location = New System.Drawing.Point(6, 93)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(23, 13)
        Me.Label384.TabIndex = 1728
        Me.Label384.Text = "Q3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.White
        Me.Label383.Location = New System.Drawing.Point(6, 47)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(23, 13)
        Me.Label383.TabIndex = 1726
        Me.Label383.Text = "O3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.White
        Me.Label382.Location = New System.Drawing.Point(6, 70)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(22, 13)
        Me.Label382.TabIndex = 1727
        Me.Label382.Text = "P3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.White
        Me.Label381.Location = New System.Drawing.Point(6, 116)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(22, 13)
        Me.Label381.TabIndex = 1729
        Me.Label381.Text = "R3:"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.White
        Me.Label380.Location = New System.Drawing.Point(6, 138)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(21, 13)
        Me.Label380.TabIndex = 1730
        Me.Label380.Text = "S3:"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.White
        Me.Label379.Location = New System.Drawing.Point(6, 161)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(21, 13)
        Me.Label379.TabIndex = 1731
        Me.Label379.Text = "T3:"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.White
        Me.Label378.Location = New System.Drawing.Point(6, 184)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(23, 13)
        Me.Label378.TabIndex = 1732
        Me.Label378.Text = "U3:"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.White
        Me.Label377.Location = New System.Drawing.Point(6, 208)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(22, 13)
        Me.Label377.TabIndex = 1733
        Me.Label377.Text = "V3:"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.White
        Me.Label376.Location = New System.Drawing.Point(5, 230)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(26, 13)
        Me.Label376.TabIndex = 1734
        Me.Label376.Text = "W3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.White
        Me.Label375.Location = New System.Drawing.Point(6, 253)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(22, 13)
        Me.Label375.TabIndex = 1735
        Me.Label375.Text = "X3:"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.White
        Me.Label374.Location = New System.Drawing.Point(6, 277)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(21, 13)
        Me.Label374.TabIndex = 1736
        Me.Label374.Text = "Y3:"
        '
        'ListBoxZ3
        '
        Me.ListBoxZ3.AccessibleDescription = ""
        Me.ListBoxZ3.AllowDrop = True
        Me.ListBoxZ3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxZ3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxZ3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxZ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxZ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxZ3.ForeColor = System.Drawing.Color.White
        Me.ListBoxZ3.FormattingEnabled = True
        Me.ListBoxZ3.Location = New System.Drawing.Point(49, 299)
        Me.ListBoxZ3.Name = "ListBoxZ3"
        Me.ListBoxZ3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxZ3.TabIndex = 1725
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.White
        Me.Label373.Location = New System.Drawing.Point(6, 299)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(21, 13)
        Me.Label373.TabIndex = 1737
        Me.Label373.Text = "Z3:"
        '
        'ListBoxY3
        '
        Me.ListBoxY3.AccessibleDescription = ""
        Me.ListBoxY3.AllowDrop = True
        Me.ListBoxY3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxY3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxY3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxY3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxY3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxY3.ForeColor = System.Drawing.Color.White
        Me.ListBoxY3.FormattingEnabled = True
        Me.ListBoxY3.Location = New System.Drawing.Point(49, 276)
        Me.ListBoxY3.Name = "ListBoxY3"
        Me.ListBoxY3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxY3.TabIndex = 1724
        '
        'listboxbtnT3
        '
        Me.listboxbtnT3.AllowDrop = True
        Me.listboxbtnT3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnT3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnT3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnT3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnT3.Location = New System.Drawing.Point(30, 162)
        Me.listboxbtnT3.Name = "listboxbtnT3"
        Me.listboxbtnT3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnT3.TabIndex = 1698
        Me.ToolTip2.SetToolTip(Me.listboxbtnT3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnT3.UseVisualStyleBackColor = False
        '
        'listboxbtnU3
        '
        Me.listboxbtnU3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnU3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnU3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnU3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnU3.Location = New System.Drawing.Point(30, 185)
        Me.listboxbtnU3.Name = "listboxbtnU3"
        Me.listboxbtnU3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnU3.TabIndex = 1699
        Me.ToolTip2.SetToolTip(Me.listboxbtnU3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnU3.UseVisualStyleBackColor = False
        '
        'ListBoxX3
        '
        Me.ListBoxX3.AccessibleDescription = ""
        Me.ListBoxX3.AllowDrop = True
        Me.ListBoxX3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxX3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxX3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxX3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxX3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxX3.ForeColor = System.Drawing.Color.White
        Me.ListBoxX3.FormattingEnabled = True
        Me.ListBoxX3.Location = New System.Drawing.Point(49, 253)
        Me.ListBoxX3.Name = "ListBoxX3"
        Me.ListBoxX3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxX3.TabIndex = 1723
        '
        'listboxbtnV3
        '
        Me.listboxbtnV3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnV3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnV3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnV3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnV3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnV3.Location = New System.Drawing.Point(30, 208)
        Me.listboxbtnV3.Name = "listboxbtnV3"
        Me.listboxbtnV3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnV3.TabIndex = 1700
        Me.ToolTip2.SetToolTip(Me.listboxbtnV3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnV3.UseVisualStyleBackColor = False
        '
        'ListBoxW3
        '
        Me.ListBoxW3.AccessibleDescription = ""
        Me.ListBoxW3.AllowDrop = True
        Me.ListBoxW3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxW3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxW3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxW3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxW3.ForeColor = System.Drawing.Color.White
        Me.ListBoxW3.FormattingEnabled = True
        Me.ListBoxW3.Location = New System.Drawing.Point(49, 230)
        Me.ListBoxW3.Name = "ListBoxW3"
        Me.ListBoxW3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxW3.TabIndex = 1722
        '
        'listboxbtnW3
        '
        Me.listboxbtnW3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnW3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnW3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnW3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnW3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnW3.Location = New System.Drawing.Point(30, 231)
        Me.listboxbtnW3.Name = "listboxbtnW3"
        Me.listboxbtnW3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnW3.TabIndex = 1701
        Me.ToolTip2.SetToolTip(Me.listboxbtnW3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnW3.UseVisualStyleBackColor = False
        '
        'ListBoxV3
        '
        Me.ListBoxV3.AccessibleDescription = ""
        Me.ListBoxV3.AllowDrop = True
        Me.ListBoxV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxV3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxV3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxV3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxV3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxV3.ForeColor = System.Drawing.Color.White
        Me.ListBoxV3.FormattingEnabled = True
        Me.ListBoxV3.Location = New System.Drawing.Point(49, 207)
        Me.ListBoxV3.Name = "ListBoxV3"
        Me.ListBoxV3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxV3.TabIndex = 1721
        '
        'listboxbtnX3
        '
        Me.listboxbtnX3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnX3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnX3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnX3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnX3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnX3.Location = New System.Drawing.Point(30, 254)
        Me.listboxbtnX3.Name = "listboxbtnX3"
        Me.listboxbtnX3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnX3.TabIndex = 1702
        Me.ToolTip2.SetToolTip(Me.listboxbtnX3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnX3.UseVisualStyleBackColor = False
        '
        'listboxbtnY3
        '
        Me.listboxbtnY3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnY3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnY3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnY3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnY3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnY3.Location = New System.Drawing.Point(30, 277)
        Me.listboxbtnY3.Name = "listboxbtnY3"
        Me.listboxbtnY3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnY3.TabIndex = 1703
        Me.ToolTip2.SetToolTip(Me.listboxbtnY3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnY3.UseVisualStyleBackColor = False
        '
        'ListBoxU3
        '
        Me.ListBoxU3.AccessibleDescription = ""
        Me.ListBoxU3.AllowDrop = True
        Me.ListBoxU3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxU3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxU3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxU3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxU3.ForeColor = System.Drawing.Color.White
        Me.ListBoxU3.FormattingEnabled = True
        Me.ListBoxU3.Location = New System.Drawing.Point(49, 184)
        Me.ListBoxU3.Name = "ListBoxU3"
        Me.ListBoxU3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxU3.TabIndex = 1720
        '
        'listboxbtnZ3
        '
        Me.listboxbtnZ3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnZ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnZ3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnZ3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnZ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnZ3.Location = New System.Drawing.Point(30, 300)
        Me.listboxbtnZ3.Name = "listboxbtnZ3"
        Me.listboxbtnZ3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnZ3.TabIndex = 1704
        Me.ToolTip2.SetToolTip(Me.listboxbtnZ3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnZ3.UseVisualStyleBackColor = False
        '
        'SoundsResetNZ3
        '
        Me.SoundsResetNZ3.BackColor = System.Drawing.Color.Red
        Me.SoundsResetNZ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetNZ3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetNZ3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetNZ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetNZ3.Location = New System.Drawing.Point(30, 340)
        Me.SoundsResetNZ3.Name = "SoundsResetNZ3"
        Me.SoundsResetNZ3.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetNZ3.TabIndex = 1705
        Me.ToolTip2.SetToolTip(Me.SoundsResetNZ3, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selecciones guardada" & _
        "s.")
        Me.SoundsResetNZ3.UseVisualStyleBackColor = False
        '
        'ListBoxT3
        '
        Me.ListBoxT3.AccessibleDescription = ""
        Me.ListBoxT3.AllowDrop = True
        Me.ListBoxT3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxT3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxT3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxT3.ForeColor = System.Drawing.Color.White
        Me.ListBoxT3.FormattingEnabled = True
        Me.ListBoxT3.Location = New System.Drawing.Point(49, 161)
        Me.ListBoxT3.Name = "ListBoxT3"
        Me.ListBoxT3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxT3.TabIndex = 1719
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label356.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.White
        Me.Label356.Location = New System.Drawing.Point(49, 340)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(110, 15)
        Me.Label356.TabIndex = 1706
        Me.Label356.Text = "Reset Column Sounds"
        '
        'listboxbtnN3
        '
        Me.listboxbtnN3.AllowDrop = True
        Me.listboxbtnN3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnN3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnN3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnN3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnN3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnN3.Location = New System.Drawing.Point(30, 24)
        Me.listboxbtnN3.Name = "listboxbtnN3"
        Me.listboxbtnN3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnN3.TabIndex = 1707
        Me.ToolTip2.SetToolTip(Me.listboxbtnN3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnN3.UseVisualStyleBackColor = False
        '
        'ListBoxS3
        '
        Me.ListBoxS3.AccessibleDescription = ""
        Me.ListBoxS3.AllowDrop = True
        Me.ListBoxS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxS3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxS3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxS3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxS3.ForeColor = System.Drawing.Color.White
        Me.ListBoxS3.FormattingEnabled = True
        Me.ListBoxS3.Location = New System.Drawing.Point(49, 138)
        Me.ListBoxS3.Name = "ListBoxS3"
        Me.ListBoxS3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxS3.TabIndex = 1718
        '
        'listboxbtnO3
        '
        Me.listboxbtnO3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnO3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnO3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnO3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnO3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnO3.Location = New System.Drawing.Point(30, 47)
        Me.listboxbtnO3.Name = "listboxbtnO3"
        Me.listboxbtnO3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnO3.TabIndex = 1708
        Me.ToolTip2.SetToolTip(Me.listboxbtnO3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnO3.UseVisualStyleBackColor = False
        '
        'listboxbtnP3
        '
        Me.listboxbtnP3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnP3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnP3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnP3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnP3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnP3.Location = New System.Drawing.Point(30, 70)
        Me.listboxbtnP3.Name = "listboxbtnP3"
        Me.listboxbtnP3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnP3.TabIndex = 1709
        Me.ToolTip2.SetToolTip(Me.listboxbtnP3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnP3.UseVisualStyleBackColor = False
        '
        'ListBoxR3
        '
        Me.ListBoxR3.AccessibleDescription = ""
        Me.ListBoxR3.AllowDrop = True
        Me.ListBoxR3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxR3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxR3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxR3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxR3.ForeColor = System.Drawing.Color.White
        Me.ListBoxR3.FormattingEnabled = True
        Me.ListBoxR3.Location = New System.Drawing.Point(49, 115)
        Me.ListBoxR3.Name = "ListBoxR3"
        Me.ListBoxR3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxR3.TabIndex = 1717
        '
        'listboxbtnQ3
        '
        Me.listboxbtnQ3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnQ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnQ3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnQ3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnQ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnQ3.Location = New System.Drawing.Point(30, 93)
        Me.listboxbtnQ3.Name = "listboxbtnQ3"
        Me.listboxbtnQ3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnQ3.TabIndex = 1710
        Me.ToolTip2.SetToolTip(Me.listboxbtnQ3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnQ3.UseVisualStyleBackColor = False
        '
        'listboxbtnR3
        '
        Me.listboxbtnR3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnR3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnR3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnR3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnR3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnR3.Location = New System.Drawing.Point(30, 116)
        Me.listboxbtnR3.Name = "listboxbtnR3"
        Me.listboxbtnR3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnR3.TabIndex = 1711
        Me.ToolTip2.SetToolTip(Me.listboxbtnR3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnR3.UseVisualStyleBackColor = False
        '
        'ListBoxQ3
        '
        Me.ListBoxQ3.AccessibleDescription = ""
        Me.ListBoxQ3.AllowDrop = True
        Me.ListBoxQ3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxQ3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxQ3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxQ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxQ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxQ3.ForeColor = System.Drawing.Color.White
        Me.ListBoxQ3.FormattingEnabled = True
        Me.ListBoxQ3.Location = New System.Drawing.Point(49, 92)
        Me.ListBoxQ3.Name = "ListBoxQ3"
        Me.ListBoxQ3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxQ3.TabIndex = 1716
        '
        'listboxbtnS3
        '
        Me.listboxbtnS3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnS3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnS3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnS3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnS3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnS3.Location = New System.Drawing.Point(30, 139)
        Me.listboxbtnS3.Name = "listboxbtnS3"
        Me.listboxbtnS3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnS3.TabIndex = 1712
        Me.ToolTip2.SetToolTip(Me.listboxbtnS3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnS3.UseVisualStyleBackColor = False
        '
        'ListBoxP3
        '
        Me.ListBoxP3.AccessibleDescription = ""
        Me.ListBoxP3.AllowDrop = True
        Me.ListBoxP3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxP3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxP3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxP3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxP3.ForeColor = System.Drawing.Color.White
        Me.ListBoxP3.FormattingEnabled = True
        Me.ListBoxP3.Location = New System.Drawing.Point(49, 69)
        Me.ListBoxP3.Name = "ListBoxP3"
        Me.ListBoxP3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxP3.TabIndex = 1715
        '
        'ListBoxO3
        '
        Me.ListBoxO3.AccessibleDescription = ""
        Me.ListBoxO3.AllowDrop = True
        Me.ListBoxO3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxO3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxO3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxO3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxO3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxO3.ForeColor = System.Drawing.Color.White
        Me.ListBoxO3.FormattingEnabled = True
        Me.ListBoxO3.Location = New System.Drawing.Point(49, 46)
        Me.ListBoxO3.Name = "ListBoxO3"
        Me.ListBoxO3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxO3.TabIndex = 1714
        '
        'PNClosebtn
        '
        Me.PNClosebtn.BackColor = System.Drawing.Color.Black
        Me.PNClosebtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNClosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNClosebtn.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.PNClosebtn.Location = New System.Drawing.Point(424, 577)
        Me.PNClosebtn.Name = "PNClosebtn"
        Me.PNClosebtn.Size = New System.Drawing.Size(16, 16)
        Me.PNClosebtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNClosebtn.TabIndex = 1742
        Me.PNClosebtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNClosebtn, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'ClearSndAssignListbox
        '
        Me.ClearSndAssignListbox.BackColor = System.Drawing.Color.Black
        Me.ClearSndAssignListbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClearSndAssignListbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSndAssignListbox.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.ClearSndAssignListbox.Location = New System.Drawing.Point(842, 577)
        Me.ClearSndAssignListbox.Name = "ClearSndAssignListbox"
        Me.ClearSndAssignListbox.Size = New System.Drawing.Size(18, 18)
        Me.ClearSndAssignListbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearSndAssignListbox.TabIndex = 1740
        Me.ClearSndAssignListbox.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClearSndAssignListbox, "Erase all selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar todas las selecciones.")
        '
        'SaveSndsPlaylist
        '
        Me.SaveSndsPlaylist.BackColor = System.Drawing.Color.Black
        Me.SaveSndsPlaylist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveSndsPlaylist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveSndsPlaylist.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.SaveSndsPlaylist.Location = New System.Drawing.Point(1, 577)
        Me.SaveSndsPlaylist.Name = "SaveSndsPlaylist"
        Me.SaveSndsPlaylist.Size = New System.Drawing.Size(18, 18)
        Me.SaveSndsPlaylist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveSndsPlaylist.TabIndex = 1488
        Me.SaveSndsPlaylist.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SaveSndsPlaylist, "Guardar el listado de selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Sonidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundAssignListBox
        '
        Me.SoundAssignListBox.AccessibleDescription = ""
        Me.SoundAssignListBox.AllowDrop = True
        Me.SoundAssignListBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SoundAssignListBox.BackColor = System.Drawing.Color.LightSlateGray
        Me.SoundAssignListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SoundAssignListBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundAssignListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundAssignListBox.ForeColor = System.Drawing.Color.White
        Me.SoundAssignListBox.FormattingEnabled = True
        Me.SoundAssignListBox.Location = New System.Drawing.Point(-432, 463)
        Me.SoundAssignListBox.Name = "SoundAssignListBox"
        Me.SoundAssignListBox.Size = New System.Drawing.Size(862, 106)
        Me.SoundAssignListBox.TabIndex = 1454
        Me.ToolTip2.SetToolTip(Me.SoundAssignListBox, "Assigned Sounds List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Sonidos Asignados.")
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(0, 454)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(868, 1)
        Me.Button45.TabIndex = 1373
        Me.Button45.UseVisualStyleBackColor = True
        '
        'PictureHoverPanel
        '
        Me.PictureHoverPanel.BackColor = System.Drawing.Color.Black
        Me.PictureHoverPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureHoverPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureHoverPanel.Controls.Add(Me.TracksLabel)
        Me.PictureHoverPanel.Controls.Add(Me.Button6)
        Me.PictureHoverPanel.Controls.Add(Me.TabControl9)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer8Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer7Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer6Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer5Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer4Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer3Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer2Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer1Played)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer8Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer7Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.Label20)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer6Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.Label21)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp8)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer5Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.Label9)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer4Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp7)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer3Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer2Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer1Notplay)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer8)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer7)
        Me.PictureHoverPanel.Controls.Add(Me.Label17)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer6)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp3)
        Me.PictureHoverPanel.Controls.Add(Me.Label18)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer5)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp2)
        Me.PictureHoverPanel.Controls.Add(Me.Label19)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer4)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer3)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp4)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer2)
        Me.PictureHoverPanel.Controls.Add(Me.trackPlayer1)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp5)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp6)
        Me.PictureHoverPanel.Controls.Add(Me.TIdown)
        Me.PictureHoverPanel.Controls.Add(Me.TIClosebtn1)
        Me.PictureHoverPanel.Controls.Add(Me.Label16)
        Me.PictureHoverPanel.Controls.Add(Me.TrackAtransnNotp1)
        Me.PictureHoverPanel.Controls.Add(Me.Label52)
        Me.PictureHoverPanel.Controls.Add(Me.Label53)
        Me.PictureHoverPanel.Controls.Add(Me.Label119)
        Me.PictureHoverPanel.Controls.Add(Me.TIClosebtn2)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic8)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic7)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic6)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic5)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic4)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic3)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic2)
        Me.PictureHoverPanel.Controls.Add(Me.InfoPic1)
        Me.PictureHoverPanel.Controls.Add(Me.Button35)
        Me.PictureHoverPanel.Controls.Add(Me.randomlb)
        Me.PictureHoverPanel.Controls.Add(Me.Label82)
        Me.PictureHoverPanel.Controls.Add(Me.PictureBox6)
        Me.PictureHoverPanel.Controls.Add(Me.PictureBox2)
        Me.PictureHoverPanel.Controls.Add(Me.randomnum2)
        Me.PictureHoverPanel.Controls.Add(Me.Label100)
        Me.PictureHoverPanel.Controls.Add(Me.Pattern4)
        Me.PictureHoverPanel.Controls.Add(Me.Pattern2)
        Me.PictureHoverPanel.Controls.Add(Me.randomnum)
        Me.PictureHoverPanel.Controls.Add(Me.Pattern1)
        Me.PictureHoverPanel.Controls.Add(Me.VbsFunction)
        Me.PictureHoverPanel.Controls.Add(Me.TIup)
        Me.PictureHoverPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureHoverPanel.Location = New System.Drawing.Point(1, 24)
        Me.PictureHoverPanel.Name = "PictureHoverPanel"
        Me.PictureHoverPanel.Size = New System.Drawing.Size(0, 308)
        Me.PictureHoverPanel.TabIndex = 1195
        Me.ToolTip2.SetToolTip(Me.PictureHoverPanel, "Pictures Hover Change Actions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acciones al Flotar sobre" & _
        " Fotografías.")
        Me.PictureHoverPanel.Visible = False
        '
        'TracksLabel
        '
        Me.TracksLabel.AutoSize = True
        Me.TracksLabel.BackColor = System.Drawing.Color.SaddleBrown
        Me.TracksLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TracksLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TracksLabel.ForeColor = System.Drawing.Color.White
        Me.TracksLabel.Location = New System.Drawing.Point(212, 15)
        Me.TracksLabel.Name = "TracksLabel"
        Me.TracksLabel.Size = New System.Drawing.Size(434, 18)
        Me.TracksLabel.TabIndex = 1077
        Me.TracksLabel.Text = "Pictures Hover Change Actions / Functions Timing Information"
        Me.TracksLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.TracksLabel, "Acciones al Frotear las fotografías.")
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(853, 3)
        Me.Button6.TabIndex = 1524
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage28)
        Me.TabControl9.Controls.Add(Me.TabPage29)
        Me.TabControl9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl9.Location = New System.Drawing.Point(3, 46)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(860, 227)
        Me.TabControl9.TabIndex = 1523
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.Black
        Me.TabPage28.Controls.Add(Me.GroupBox1)
        Me.TabPage28.Controls.Add(Me.TrackInfoTableLayoutPanel)
        Me.TabPage28.ForeColor = System.Drawing.Color.White
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(852, 201)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "Picture Frame Hover Actions"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MainContWidHeight)
        Me.GroupBox1.Controls.Add(Me.MainContInMovmnt)
        Me.GroupBox1.Controls.Add(Me.Label704)
        Me.GroupBox1.Controls.Add(Me.Label479)
        Me.GroupBox1.Controls.Add(Me.Label427)
        Me.GroupBox1.Controls.Add(Me.Label397)
        Me.GroupBox1.Controls.Add(Me.Label216)
        Me.GroupBox1.Controls.Add(Me.Label215)
        Me.GroupBox1.Controls.Add(Me.RszPlayersListsHeight2)
        Me.GroupBox1.Controls.Add(Me.RotatePlayerSel)
        Me.GroupBox1.Controls.Add(Me.PicMonEnlrgSel)
        Me.GroupBox1.Controls.Add(Me.PicsFrmsEnlHeight1)
        Me.GroupBox1.Controls.Add(Me.PicsFrmsRdHeight2)
        Me.GroupBox1.Controls.Add(Me.PicEnlrgSel)
        Me.GroupBox1.Controls.Add(Me.PinPlayerSel)
        Me.GroupBox1.Controls.Add(Me.RszPlayersListsWidth2)
        Me.GroupBox1.Controls.Add(Me.PrszSel)
        Me.GroupBox1.Controls.Add(Me.PinPlayerList)
        Me.GroupBox1.Controls.Add(Me.RszPlayersListsWidth1)
        Me.GroupBox1.Controls.Add(Me.RszPMnFrmRedHght2)
        Me.GroupBox1.Controls.Add(Me.RszPicsMnFrmEnlHht1)
        Me.GroupBox1.Controls.Add(Me.SelectionSwitcher2)
        Me.GroupBox1.Controls.Add(Me.RotateMainPicture)
        Me.GroupBox1.Controls.Add(Me.SelectionSwitcher)
        Me.GroupBox1.Controls.Add(Me.RotateFrontPics)
        Me.GroupBox1.Controls.Add(Me.MainPicSlideRandm)
        Me.GroupBox1.Controls.Add(Me.MainPicSlideNorm)
        Me.GroupBox1.Controls.Add(Me.HideMainContrls)
        Me.GroupBox1.Controls.Add(Me.MinimizeMainContr)
        Me.GroupBox1.Controls.Add(Me.RszPicsMnFrmRdWth2)
        Me.GroupBox1.Controls.Add(Me.RszPicsMnFrmWth1)
        Me.GroupBox1.Controls.Add(Me.PicsFrmsRdWidth2)
        Me.GroupBox1.Controls.Add(Me.PicsFrmsEnlWidth1)
        Me.GroupBox1.Controls.Add(Me.Label395)
        Me.GroupBox1.Controls.Add(Me.RszPlayersListsHeight1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(10, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 192)
        Me.GroupBox1.TabIndex = 1658
        Me.GroupBox1.TabStop = False
        '
        'MainContWidHeight
        '
        Me.MainContWidHeight.AutoSize = True
        Me.MainContWidHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainContWidHeight.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainContWidHeight.Location = New System.Drawing.Point(603, 80)
        Me.MainContWidHeight.Name = "MainContWidHeight"
        Me.MainContWidHeight.Size = New System.Drawing.Size(167, 17)
        Me.MainContWidHeight.TabIndex = 1684
        Me.MainContWidHeight.Text = "Main Controller Width / Height"
        Me.ToolTip1.SetToolTip(Me.MainContWidHeight, "Cambiar el Tamaño del Controlador Principal.")
        Me.MainContWidHeight.UseVisualStyleBackColor = True
        '
        'MainContInMovmnt
        '
        Me.MainContInMovmnt.AutoSize = True
        Me.MainContInMovmnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainContInMovmnt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
