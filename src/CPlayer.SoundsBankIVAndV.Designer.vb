Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        '
        'listboxbtnX2
        '
        Me.listboxbtnX2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnX2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnX2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnX2.Location = New System.Drawing.Point(30, 254)
        Me.listboxbtnX2.Name = "listboxbtnX2"
        Me.listboxbtnX2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnX2.TabIndex = 1617
        Me.ToolTip2.SetToolTip(Me.listboxbtnX2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnX2.UseVisualStyleBackColor = False
        '
        'listboxbtnY2
        '
        Me.listboxbtnY2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnY2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnY2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnY2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnY2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnY2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnY2.Location = New System.Drawing.Point(30, 277)
        Me.listboxbtnY2.Name = "listboxbtnY2"
        Me.listboxbtnY2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnY2.TabIndex = 1618
        Me.ToolTip2.SetToolTip(Me.listboxbtnY2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnY2.UseVisualStyleBackColor = False
        '
        'listboxbtnZ2
        '
        Me.listboxbtnZ2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnZ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnZ2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnZ2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnZ2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnZ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnZ2.Location = New System.Drawing.Point(30, 300)
        Me.listboxbtnZ2.Name = "listboxbtnZ2"
        Me.listboxbtnZ2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnZ2.TabIndex = 1619
        Me.ToolTip2.SetToolTip(Me.listboxbtnZ2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnZ2.UseVisualStyleBackColor = False
        '
        'SoundsResetNZ2
        '
        Me.SoundsResetNZ2.BackColor = System.Drawing.Color.Red
        Me.SoundsResetNZ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetNZ2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SoundsResetNZ2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetNZ2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetNZ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetNZ2.Location = New System.Drawing.Point(30, 340)
        Me.SoundsResetNZ2.Name = "SoundsResetNZ2"
        Me.SoundsResetNZ2.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetNZ2.TabIndex = 1620
        Me.ToolTip2.SetToolTip(Me.SoundsResetNZ2, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selec" & _
                "ciones guardadas.")
        Me.SoundsResetNZ2.UseVisualStyleBackColor = False
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label325.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.White
        Me.Label325.Location = New System.Drawing.Point(49, 340)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(110, 15)
        Me.Label325.TabIndex = 1621
        Me.Label325.Text = "Reset Column Sounds"
        '
        'listboxbtnN2
        '
        Me.listboxbtnN2.AllowDrop = True
        Me.listboxbtnN2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnN2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnN2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnN2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnN2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnN2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnN2.Location = New System.Drawing.Point(30, 24)
        Me.listboxbtnN2.Name = "listboxbtnN2"
        Me.listboxbtnN2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnN2.TabIndex = 1622
        Me.ToolTip2.SetToolTip(Me.listboxbtnN2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnN2.UseVisualStyleBackColor = False
        '
        'listboxbtnO2
        '
        Me.listboxbtnO2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnO2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnO2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnO2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnO2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnO2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnO2.Location = New System.Drawing.Point(30, 47)
        Me.listboxbtnO2.Name = "listboxbtnO2"
        Me.listboxbtnO2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnO2.TabIndex = 1623
        Me.ToolTip2.SetToolTip(Me.listboxbtnO2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnO2.UseVisualStyleBackColor = False
        '
        'listboxbtnP2
        '
        Me.listboxbtnP2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnP2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnP2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnP2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnP2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnP2.Location = New System.Drawing.Point(30, 70)
        Me.listboxbtnP2.Name = "listboxbtnP2"
        Me.listboxbtnP2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnP2.TabIndex = 1624
        Me.ToolTip2.SetToolTip(Me.listboxbtnP2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnP2.UseVisualStyleBackColor = False
        '
        'listboxbtnQ2
        '
        Me.listboxbtnQ2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnQ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnQ2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnQ2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnQ2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnQ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnQ2.Location = New System.Drawing.Point(30, 93)
        Me.listboxbtnQ2.Name = "listboxbtnQ2"
        Me.listboxbtnQ2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnQ2.TabIndex = 1625
        Me.ToolTip2.SetToolTip(Me.listboxbtnQ2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnQ2.UseVisualStyleBackColor = False
        '
        'listboxbtnR2
        '
        Me.listboxbtnR2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnR2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnR2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnR2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnR2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnR2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnR2.Location = New System.Drawing.Point(30, 116)
        Me.listboxbtnR2.Name = "listboxbtnR2"
        Me.listboxbtnR2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnR2.TabIndex = 1626
        Me.ToolTip2.SetToolTip(Me.listboxbtnR2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnR2.UseVisualStyleBackColor = False
        '
        'listboxbtnS2
        '
        Me.listboxbtnS2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnS2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnS2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnS2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnS2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnS2.Location = New System.Drawing.Point(30, 139)
        Me.listboxbtnS2.Name = "listboxbtnS2"
        Me.listboxbtnS2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnS2.TabIndex = 1627
        Me.ToolTip2.SetToolTip(Me.listboxbtnS2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnS2.UseVisualStyleBackColor = False
        '
        'ListBoxO2
        '
        Me.ListBoxO2.AccessibleDescription = ""
        Me.ListBoxO2.AllowDrop = True
        Me.ListBoxO2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxO2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxO2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxO2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxO2.ForeColor = System.Drawing.Color.White
        Me.ListBoxO2.FormattingEnabled = True
        Me.ListBoxO2.Location = New System.Drawing.Point(49, 46)
        Me.ListBoxO2.Name = "ListBoxO2"
        Me.ListBoxO2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxO2.TabIndex = 1629
        '
        'ListBoxP2
        '
        Me.ListBoxP2.AccessibleDescription = ""
        Me.ListBoxP2.AllowDrop = True
        Me.ListBoxP2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxP2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxP2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxP2.ForeColor = System.Drawing.Color.White
        Me.ListBoxP2.FormattingEnabled = True
        Me.ListBoxP2.Location = New System.Drawing.Point(49, 69)
        Me.ListBoxP2.Name = "ListBoxP2"
        Me.ListBoxP2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxP2.TabIndex = 1630
        '
        'ListBoxQ2
        '
        Me.ListBoxQ2.AccessibleDescription = ""
        Me.ListBoxQ2.AllowDrop = True
        Me.ListBoxQ2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxQ2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxQ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxQ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxQ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxQ2.ForeColor = System.Drawing.Color.White
        Me.ListBoxQ2.FormattingEnabled = True
        Me.ListBoxQ2.Location = New System.Drawing.Point(49, 92)
        Me.ListBoxQ2.Name = "ListBoxQ2"
        Me.ListBoxQ2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxQ2.TabIndex = 1631
        '
        'ListBoxR2
        '
        Me.ListBoxR2.AccessibleDescription = ""
        Me.ListBoxR2.AllowDrop = True
        Me.ListBoxR2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxR2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxR2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxR2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxR2.ForeColor = System.Drawing.Color.White
        Me.ListBoxR2.FormattingEnabled = True
        Me.ListBoxR2.Location = New System.Drawing.Point(49, 115)
        Me.ListBoxR2.Name = "ListBoxR2"
        Me.ListBoxR2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxR2.TabIndex = 1632
        '
        'ListBoxS2
        '
        Me.ListBoxS2.AccessibleDescription = ""
        Me.ListBoxS2.AllowDrop = True
        Me.ListBoxS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxS2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxS2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxS2.ForeColor = System.Drawing.Color.White
        Me.ListBoxS2.FormattingEnabled = True
        Me.ListBoxS2.Location = New System.Drawing.Point(49, 138)
        Me.ListBoxS2.Name = "ListBoxS2"
        Me.ListBoxS2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxS2.TabIndex = 1633
        '
        'ListBoxT2
        '
        Me.ListBoxT2.AccessibleDescription = ""
        Me.ListBoxT2.AllowDrop = True
        Me.ListBoxT2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxT2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxT2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxT2.ForeColor = System.Drawing.Color.White
        Me.ListBoxT2.FormattingEnabled = True
        Me.ListBoxT2.Location = New System.Drawing.Point(49, 161)
        Me.ListBoxT2.Name = "ListBoxT2"
        Me.ListBoxT2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxT2.TabIndex = 1634
        '
        'ListBoxU2
        '
        Me.ListBoxU2.AccessibleDescription = ""
        Me.ListBoxU2.AllowDrop = True
        Me.ListBoxU2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxU2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxU2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxU2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxU2.ForeColor = System.Drawing.Color.White
        Me.ListBoxU2.FormattingEnabled = True
        Me.ListBoxU2.Location = New System.Drawing.Point(49, 184)
        Me.ListBoxU2.Name = "ListBoxU2"
        Me.ListBoxU2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxU2.TabIndex = 1635
        '
        'ListBoxV2
        '
        Me.ListBoxV2.AccessibleDescription = ""
        Me.ListBoxV2.AllowDrop = True
        Me.ListBoxV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxV2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxV2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxV2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxV2.ForeColor = System.Drawing.Color.White
        Me.ListBoxV2.FormattingEnabled = True
        Me.ListBoxV2.Location = New System.Drawing.Point(49, 207)
        Me.ListBoxV2.Name = "ListBoxV2"
        Me.ListBoxV2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxV2.TabIndex = 1636
        '
        'ListBoxW2
        '
        Me.ListBoxW2.AccessibleDescription = ""
        Me.ListBoxW2.AllowDrop = True
        Me.ListBoxW2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxW2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxW2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxW2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxW2.ForeColor = System.Drawing.Color.White
        Me.ListBoxW2.FormattingEnabled = True
        Me.ListBoxW2.Location = New System.Drawing.Point(49, 230)
        Me.ListBoxW2.Name = "ListBoxW2"
        Me.ListBoxW2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxW2.TabIndex = 1637
        '
        'ListBoxX2
        '
        Me.ListBoxX2.AccessibleDescription = ""
        Me.ListBoxX2.AllowDrop = True
        Me.ListBoxX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxX2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxX2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxX2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxX2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxX2.ForeColor = System.Drawing.Color.White
        Me.ListBoxX2.FormattingEnabled = True
        Me.ListBoxX2.Location = New System.Drawing.Point(49, 253)
        Me.ListBoxX2.Name = "ListBoxX2"
        Me.ListBoxX2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxX2.TabIndex = 1638
        '
        'ListBoxY2
        '
        Me.ListBoxY2.AccessibleDescription = ""
        Me.ListBoxY2.AllowDrop = True
        Me.ListBoxY2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxY2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxY2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxY2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxY2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxY2.ForeColor = System.Drawing.Color.White
        Me.ListBoxY2.FormattingEnabled = True
        Me.ListBoxY2.Location = New System.Drawing.Point(49, 276)
        Me.ListBoxY2.Name = "ListBoxY2"
        Me.ListBoxY2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxY2.TabIndex = 1639
        '
        'ListBoxZ2
        '
        Me.ListBoxZ2.AccessibleDescription = ""
        Me.ListBoxZ2.AllowDrop = True
        Me.ListBoxZ2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxZ2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxZ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxZ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxZ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxZ2.ForeColor = System.Drawing.Color.White
        Me.ListBoxZ2.FormattingEnabled = True
        Me.ListBoxZ2.Location = New System.Drawing.Point(49, 299)
        Me.ListBoxZ2.Name = "ListBoxZ2"
        Me.ListBoxZ2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxZ2.TabIndex = 1640
        '
        'TabPage38
        '
        Me.TabPage38.BackColor = System.Drawing.Color.Black
        Me.TabPage38.Controls.Add(Me.ListBoxB3)
        Me.TabPage38.Controls.Add(Me.Label372)
        Me.TabPage38.Controls.Add(Me.Label371)
        Me.TabPage38.Controls.Add(Me.Label370)
        Me.TabPage38.Controls.Add(Me.Label369)
        Me.TabPage38.Controls.Add(Me.Label368)
        Me.TabPage38.Controls.Add(Me.Label367)
        Me.TabPage38.Controls.Add(Me.Label366)
        Me.TabPage38.Controls.Add(Me.Label365)
        Me.TabPage38.Controls.Add(Me.Label364)
        Me.TabPage38.Controls.Add(Me.Label363)
        Me.TabPage38.Controls.Add(Me.Label362)
        Me.TabPage38.Controls.Add(Me.Label361)
        Me.TabPage38.Controls.Add(Me.Label360)
        Me.TabPage38.Controls.Add(Me.listboxbtnG3)
        Me.TabPage38.Controls.Add(Me.listboxbtnH3)
        Me.TabPage38.Controls.Add(Me.listboxbtnI3)
        Me.TabPage38.Controls.Add(Me.listboxbtnJ3)
        Me.TabPage38.Controls.Add(Me.listboxbtnK3)
        Me.TabPage38.Controls.Add(Me.listboxbtnL3)
        Me.TabPage38.Controls.Add(Me.listboxbtnM3)
        Me.TabPage38.Controls.Add(Me.SoundsResetAM3)
        Me.TabPage38.Controls.Add(Me.Label358)
        Me.TabPage38.Controls.Add(Me.listboxbtnA3)
        Me.TabPage38.Controls.Add(Me.listboxbtnB3)
        Me.TabPage38.Controls.Add(Me.listboxbtnC3)
        Me.TabPage38.Controls.Add(Me.listboxbtnD3)
        Me.TabPage38.Controls.Add(Me.listboxbtnE3)
        Me.TabPage38.Controls.Add(Me.listboxbtnF3)
        Me.TabPage38.Controls.Add(Me.ListBoxA3)
        Me.TabPage38.Controls.Add(Me.ListBoxC3)
        Me.TabPage38.Controls.Add(Me.ListBoxD3)
        Me.TabPage38.Controls.Add(Me.ListBoxE3)
        Me.TabPage38.Controls.Add(Me.ListBoxF3)
        Me.TabPage38.Controls.Add(Me.ListBoxG3)
        Me.TabPage38.Controls.Add(Me.ListBoxH3)
        Me.TabPage38.Controls.Add(Me.ListBoxI3)
        Me.TabPage38.Controls.Add(Me.ListBoxJ3)
        Me.TabPage38.Controls.Add(Me.ListBoxK3)
        Me.TabPage38.Controls.Add(Me.ListBoxL3)
        Me.TabPage38.Controls.Add(Me.ListBoxM3)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(851, 374)
        Me.TabPage38.TabIndex = 4
        Me.TabPage38.Text = "Sounds Bank V"
        Me.ToolTip2.SetToolTip(Me.TabPage38, "Banco de Sonidos V.")
        '
        'ListBoxB3
        '
        Me.ListBoxB3.AccessibleDescription = ""
        Me.ListBoxB3.AllowDrop = True
        Me.ListBoxB3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxB3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxB3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxB3.ForeColor = System.Drawing.Color.White
        Me.ListBoxB3.FormattingEnabled = True
        Me.ListBoxB3.Location = New System.Drawing.Point(49, 46)
        Me.ListBoxB3.Name = "ListBoxB3"
        Me.ListBoxB3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxB3.TabIndex = 1674
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.White
        Me.Label372.Location = New System.Drawing.Point(6, 70)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(22, 13)
        Me.Label372.TabIndex = 1686
        Me.Label372.Text = "C3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.White
        Me.Label371.Location = New System.Drawing.Point(6, 24)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(22, 13)
        Me.Label371.TabIndex = 1655
        Me.Label371.Text = "A3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.White
        Me.Label370.Location = New System.Drawing.Point(6, 47)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(22, 13)
        Me.Label370.TabIndex = 1673
        Me.Label370.Text = "B3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.White
        Me.Label369.Location = New System.Drawing.Point(6, 93)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(23, 13)
        Me.Label369.TabIndex = 1687
        Me.Label369.Text = "D3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.White
        Me.Label368.Location = New System.Drawing.Point(6, 115)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(21, 13)
        Me.Label368.TabIndex = 1688
        Me.Label368.Text = "E3:"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.White
        Me.Label367.Location = New System.Drawing.Point(6, 138)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(21, 13)
        Me.Label367.TabIndex = 1689
        Me.Label367.Text = "F3:"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.White
        Me.Label366.Location = New System.Drawing.Point(6, 161)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(23, 13)
        Me.Label366.TabIndex = 1690
        Me.Label366.Text = "G3:"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.White
        Me.Label365.Location = New System.Drawing.Point(6, 185)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(23, 13)
        Me.Label365.TabIndex = 1691
        Me.Label365.Text = "H3:"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.White
        Me.Label364.Location = New System.Drawing.Point(6, 207)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(19, 13)
        Me.Label364.TabIndex = 1692
        Me.Label364.Text = "I3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.White
        Me.Label363.Location = New System.Drawing.Point(6, 230)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(20, 13)
        Me.Label363.TabIndex = 1693
        Me.Label363.Text = "J3:"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.White
        Me.Label362.Location = New System.Drawing.Point(6, 254)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(22, 13)
        Me.Label362.TabIndex = 1694
        Me.Label362.Text = "K3:"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.White
        Me.Label361.Location = New System.Drawing.Point(6, 276)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(21, 13)
        Me.Label361.TabIndex = 1695
        Me.Label361.Text = "L3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.White
        Me.Label360.Location = New System.Drawing.Point(6, 299)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(25, 13)
        Me.Label360.TabIndex = 1696
        Me.Label360.Text = "M3:"
        '
        'listboxbtnG3
        '
        Me.listboxbtnG3.AllowDrop = True
        Me.listboxbtnG3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnG3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnG3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnG3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnG3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnG3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnG3.Location = New System.Drawing.Point(30, 161)
        Me.listboxbtnG3.Name = "listboxbtnG3"
        Me.listboxbtnG3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnG3.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.listboxbtnG3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnG3.UseVisualStyleBackColor = False
        '
        'listboxbtnH3
        '
        Me.listboxbtnH3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnH3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnH3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnH3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnH3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnH3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnH3.Location = New System.Drawing.Point(30, 184)
        Me.listboxbtnH3.Name = "listboxbtnH3"
        Me.listboxbtnH3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnH3.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.listboxbtnH3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnH3.UseVisualStyleBackColor = False
        '
        'listboxbtnI3
        '
        Me.listboxbtnI3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnI3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnI3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnI3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnI3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnI3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnI3.Location = New System.Drawing.Point(30, 207)
        Me.listboxbtnI3.Name = "listboxbtnI3"
        Me.listboxbtnI3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnI3.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.listboxbtnI3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnI3.UseVisualStyleBackColor = False
        '
        'listboxbtnJ3
        '
        Me.listboxbtnJ3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnJ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnJ3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnJ3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnJ3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnJ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnJ3.Location = New System.Drawing.Point(30, 230)
        Me.listboxbtnJ3.Name = "listboxbtnJ3"
        Me.listboxbtnJ3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnJ3.TabIndex = 1660
        Me.ToolTip2.SetToolTip(Me.listboxbtnJ3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnJ3.UseVisualStyleBackColor = False
        '
        'listboxbtnK3
        '
        Me.listboxbtnK3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnK3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnK3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnK3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnK3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnK3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnK3.Location = New System.Drawing.Point(30, 253)
        Me.listboxbtnK3.Name = "listboxbtnK3"
        Me.listboxbtnK3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnK3.TabIndex = 1661
        Me.ToolTip2.SetToolTip(Me.listboxbtnK3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnK3.UseVisualStyleBackColor = False
        '
        'listboxbtnL3
        '
        Me.listboxbtnL3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnL3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnL3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnL3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnL3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnL3.Location = New System.Drawing.Point(30, 276)
        Me.listboxbtnL3.Name = "listboxbtnL3"
        Me.listboxbtnL3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnL3.TabIndex = 1662
        Me.ToolTip2.SetToolTip(Me.listboxbtnL3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnL3.UseVisualStyleBackColor = False
        '
        'listboxbtnM3
        '
        Me.listboxbtnM3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnM3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnM3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnM3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnM3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnM3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnM3.Location = New System.Drawing.Point(30, 299)
        Me.listboxbtnM3.Name = "listboxbtnM3"
        Me.listboxbtnM3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnM3.TabIndex = 1663
        Me.ToolTip2.SetToolTip(Me.listboxbtnM3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnM3.UseVisualStyleBackColor = False
        '
        'SoundsResetAM3
        '
        Me.SoundsResetAM3.BackColor = System.Drawing.Color.Red
        Me.SoundsResetAM3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetAM3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SoundsResetAM3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetAM3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetAM3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetAM3.Location = New System.Drawing.Point(30, 340)
        Me.SoundsResetAM3.Name = "SoundsResetAM3"
        Me.SoundsResetAM3.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetAM3.TabIndex = 1664
        Me.ToolTip2.SetToolTip(Me.SoundsResetAM3, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selec" & _
                "ciones guardadas.")
        Me.SoundsResetAM3.UseVisualStyleBackColor = False
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.White
        Me.Label358.Location = New System.Drawing.Point(49, 340)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(110, 15)
        Me.Label358.TabIndex = 1665
        Me.Label358.Text = "Reset Column Sounds"
        '
        'listboxbtnA3
        '
        Me.listboxbtnA3.AllowDrop = True
        Me.listboxbtnA3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnA3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnA3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnA3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnA3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnA3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnA3.Location = New System.Drawing.Point(30, 24)
        Me.listboxbtnA3.Name = "listboxbtnA3"
        Me.listboxbtnA3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnA3.TabIndex = 1666
        Me.ToolTip2.SetToolTip(Me.listboxbtnA3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnA3.UseVisualStyleBackColor = False
        '
        'listboxbtnB3
        '
        Me.listboxbtnB3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnB3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnB3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnB3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnB3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnB3.Location = New System.Drawing.Point(30, 46)
        Me.listboxbtnB3.Name = "listboxbtnB3"
        Me.listboxbtnB3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnB3.TabIndex = 1667
        Me.ToolTip2.SetToolTip(Me.listboxbtnB3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnB3.UseVisualStyleBackColor = False
        '
        'listboxbtnC3
        '
        Me.listboxbtnC3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnC3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnC3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnC3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnC3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnC3.Location = New System.Drawing.Point(30, 69)
        Me.listboxbtnC3.Name = "listboxbtnC3"
        Me.listboxbtnC3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnC3.TabIndex = 1668
        Me.ToolTip2.SetToolTip(Me.listboxbtnC3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnC3.UseVisualStyleBackColor = False
        '
        'listboxbtnD3
        '
        Me.listboxbtnD3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnD3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnD3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnD3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnD3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnD3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnD3.Location = New System.Drawing.Point(30, 92)
        Me.listboxbtnD3.Name = "listboxbtnD3"
        Me.listboxbtnD3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnD3.TabIndex = 1669
        Me.ToolTip2.SetToolTip(Me.listboxbtnD3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnD3.UseVisualStyleBackColor = False
        '
        'listboxbtnE3
        '
        Me.listboxbtnE3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnE3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnE3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnE3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnE3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnE3.Location = New System.Drawing.Point(30, 115)
        Me.listboxbtnE3.Name = "listboxbtnE3"
        Me.listboxbtnE3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnE3.TabIndex = 1670
        Me.ToolTip2.SetToolTip(Me.listboxbtnE3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnE3.UseVisualStyleBackColor = False
        '
        'listboxbtnF3
        '
        Me.listboxbtnF3.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnF3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnF3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnF3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnF3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnF3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnF3.Location = New System.Drawing.Point(30, 138)
        Me.listboxbtnF3.Name = "listboxbtnF3"
        Me.listboxbtnF3.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnF3.TabIndex = 1671
        Me.ToolTip2.SetToolTip(Me.listboxbtnF3, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnF3.UseVisualStyleBackColor = False
        '
        'ListBoxA3
        '
        Me.ListBoxA3.AccessibleDescription = ""
        Me.ListBoxA3.AllowDrop = True
        Me.ListBoxA3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxA3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxA3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxA3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxA3.ForeColor = System.Drawing.Color.White
        Me.ListBoxA3.FormattingEnabled = True
        Me.ListBoxA3.Location = New System.Drawing.Point(49, 23)
        Me.ListBoxA3.Name = "ListBoxA3"
        Me.ListBoxA3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxA3.TabIndex = 1672
        '
        'ListBoxC3
        '
        Me.ListBoxC3.AccessibleDescription = ""
        Me.ListBoxC3.AllowDrop = True
        Me.ListBoxC3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxC3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxC3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxC3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxC3.ForeColor = System.Drawing.Color.White
        Me.ListBoxC3.FormattingEnabled = True
        Me.ListBoxC3.Location = New System.Drawing.Point(49, 69)
        Me.ListBoxC3.Name = "ListBoxC3"
        Me.ListBoxC3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxC3.TabIndex = 1675
        '
        'ListBoxD3
        '
        Me.ListBoxD3.AccessibleDescription = ""
        Me.ListBoxD3.AllowDrop = True
        Me.ListBoxD3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxD3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxD3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxD3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxD3.ForeColor = System.Drawing.Color.White
        Me.ListBoxD3.FormattingEnabled = True
        Me.ListBoxD3.Location = New System.Drawing.Point(49, 92)
        Me.ListBoxD3.Name = "ListBoxD3"
        Me.ListBoxD3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxD3.TabIndex = 1676
        '
        'ListBoxE3
        '
        Me.ListBoxE3.AccessibleDescription = ""
        Me.ListBoxE3.AllowDrop = True
        Me.ListBoxE3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxE3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxE3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxE3.ForeColor = System.Drawing.Color.White
        Me.ListBoxE3.FormattingEnabled = True
        Me.ListBoxE3.Location = New System.Drawing.Point(49, 115)
        Me.ListBoxE3.Name = "ListBoxE3"
        Me.ListBoxE3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxE3.TabIndex = 1677
        '
        'ListBoxF3
        '
        Me.ListBoxF3.AccessibleDescription = ""
        Me.ListBoxF3.AllowDrop = True
        Me.ListBoxF3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxF3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxF3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxF3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxF3.ForeColor = System.Drawing.Color.White
        Me.ListBoxF3.FormattingEnabled = True
        Me.ListBoxF3.Location = New System.Drawing.Point(49, 138)
        Me.ListBoxF3.Name = "ListBoxF3"
        Me.ListBoxF3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxF3.TabIndex = 1678
        '
        'ListBoxG3
        '
        Me.ListBoxG3.AccessibleDescription = ""
        Me.ListBoxG3.AllowDrop = True
        Me.ListBoxG3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxG3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxG3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxG3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxG3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxG3.ForeColor = System.Drawing.Color.White
        Me.ListBoxG3.FormattingEnabled = True
        Me.ListBoxG3.Location = New System.Drawing.Point(49, 161)
        Me.ListBoxG3.Name = "ListBoxG3"
        Me.ListBoxG3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxG3.TabIndex = 1679
        '
        'ListBoxH3
        '
        Me.ListBoxH3.AccessibleDescription = ""
        Me.ListBoxH3.AllowDrop = True
        Me.ListBoxH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxH3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxH3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxH3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxH3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxH3.ForeColor = System.Drawing.Color.White
        Me.ListBoxH3.FormattingEnabled = True
        Me.ListBoxH3.Location = New System.Drawing.Point(49, 184)
        Me.ListBoxH3.Name = "ListBoxH3"
        Me.ListBoxH3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxH3.TabIndex = 1680
        '
        'ListBoxI3
        '
        Me.ListBoxI3.AccessibleDescription = ""
        Me.ListBoxI3.AllowDrop = True
        Me.ListBoxI3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxI3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxI3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxI3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxI3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxI3.ForeColor = System.Drawing.Color.White
        Me.ListBoxI3.FormattingEnabled = True
        Me.ListBoxI3.Location = New System.Drawing.Point(49, 207)
        Me.ListBoxI3.Name = "ListBoxI3"
        Me.ListBoxI3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxI3.TabIndex = 1681
        '
        'ListBoxJ3
        '
        Me.ListBoxJ3.AccessibleDescription = ""
        Me.ListBoxJ3.AllowDrop = True
        Me.ListBoxJ3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxJ3.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxJ3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxJ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxJ3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxJ3.ForeColor = System.Drawing.Color.White
        Me.ListBoxJ3.FormattingEnabled = True
        Me.ListBoxJ3.Location = New System.Drawing.Point(49, 230)
        Me.ListBoxJ3.Name = "ListBoxJ3"
        Me.ListBoxJ3.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxJ3.TabIndex = 1682
        '
        'ListBoxK3
        '
        Me.ListBoxK3.AccessibleDescription = ""
        Me.ListBoxK3.AllowDrop = True
        Me.ListBoxK3.Anchor = System.Windows.Forms.AnchorStyles.None

    End Sub

End Class
