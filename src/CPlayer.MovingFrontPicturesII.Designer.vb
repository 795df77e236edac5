Partial Class CPlayer
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(837, 157)
        Me.TableLayoutPanel37.TabIndex = 3
        '
        'ExternPicSelect8
        '
        Me.ExternPicSelect8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect8.AutoSize = True
        Me.ExternPicSelect8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect8.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect8.Location = New System.Drawing.Point(716, 107)
        Me.ExternPicSelect8.Name = "ExternPicSelect8"
        Me.ExternPicSelect8.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect8.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect8, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor" & _
                " Externo.")
        Me.ExternPicSelect8.UseVisualStyleBackColor = True
        '
        'ExternPicSelect7
        '
        Me.ExternPicSelect7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect7.AutoSize = True
        Me.ExternPicSelect7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect7.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect7.Location = New System.Drawing.Point(716, 82)
        Me.ExternPicSelect7.Name = "ExternPicSelect7"
        Me.ExternPicSelect7.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect7.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect7, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor" & _
                " Externo.")
        Me.ExternPicSelect7.UseVisualStyleBackColor = True
        '
        'ExternPicSelect6
        '
        Me.ExternPicSelect6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect6.AutoSize = True
        Me.ExternPicSelect6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect6.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect6.Location = New System.Drawing.Point(716, 57)
        Me.ExternPicSelect6.Name = "ExternPicSelect6"
        Me.ExternPicSelect6.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect6.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect6, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor" & _
                " Externo.")
        Me.ExternPicSelect6.UseVisualStyleBackColor = True
        '
        'FrontSelect8
        '
        Me.FrontSelect8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect8.AutoSize = True
        Me.FrontSelect8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect8.ForeColor = System.Drawing.Color.White
        Me.FrontSelect8.Location = New System.Drawing.Point(620, 107)
        Me.FrontSelect8.Name = "FrontSelect8"
        Me.FrontSelect8.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect8.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect8, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Fre" & _
                "nte # 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect8.UseVisualStyleBackColor = True
        '
        'FrontSelect7
        '
        Me.FrontSelect7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect7.AutoSize = True
        Me.FrontSelect7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect7.ForeColor = System.Drawing.Color.White
        Me.FrontSelect7.Location = New System.Drawing.Point(620, 82)
        Me.FrontSelect7.Name = "FrontSelect7"
        Me.FrontSelect7.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect7.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect7, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Fre" & _
                "nte # 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect7.UseVisualStyleBackColor = True
        '
        'FrontSelect6
        '
        Me.FrontSelect6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect6.AutoSize = True
        Me.FrontSelect6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect6.ForeColor = System.Drawing.Color.White
        Me.FrontSelect6.Location = New System.Drawing.Point(620, 57)
        Me.FrontSelect6.Name = "FrontSelect6"
        Me.FrontSelect6.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect6.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect6, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Fre" & _
                "nte # 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect6.UseVisualStyleBackColor = True
        '
        'Label765
        '
        Me.Label765.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label765.AutoSize = True
        Me.Label765.BackColor = System.Drawing.Color.Transparent
        Me.Label765.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label765.ForeColor = System.Drawing.Color.White
        Me.Label765.Location = New System.Drawing.Point(780, 6)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(45, 13)
        Me.Label765.TabIndex = 1931
        Me.Label765.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label766
        '
        Me.Label766.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label766.AutoSize = True
        Me.Label766.BackColor = System.Drawing.Color.Transparent
        Me.Label766.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label766.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label766.Location = New System.Drawing.Point(519, 6)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(38, 13)
        Me.Label766.TabIndex = 1926
        Me.Label766.Text = "Timing"
        '
        'ResetFrntPicLocSvs2
        '
        Me.ResetFrntPicLocSvs2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetFrntPicLocSvs2.BackColor = System.Drawing.Color.Black
        Me.ResetFrntPicLocSvs2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetFrntPicLocSvs2.Image = My.Resources.Resources.hand_point
        Me.ResetFrntPicLocSvs2.Location = New System.Drawing.Point(148, 136)
        Me.ResetFrntPicLocSvs2.Name = "ResetFrntPicLocSvs2"
        Me.ResetFrntPicLocSvs2.Size = New System.Drawing.Size(10, 10)
        Me.ResetFrntPicLocSvs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetFrntPicLocSvs2.TabIndex = 1910
        Me.ResetFrntPicLocSvs2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ResetFrntPicLocSvs2, "Reset Saved Locations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Localizaciones G" & _
                "uardadas.")
        '
        'Label777
        '
        Me.Label777.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label777.AutoSize = True
        Me.Label777.BackColor = System.Drawing.Color.Transparent
        Me.Label777.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label777.Location = New System.Drawing.Point(431, 6)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(60, 13)
        Me.Label777.TabIndex = 1653
        Me.Label777.Text = "Goto / Save"
        Me.ToolTip2.SetToolTip(Me.Label777, "Ir / Guardar.")
        '
        'FrontPicX6
        '
        Me.FrontPicX6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX6.Location = New System.Drawing.Point(89, 54)
        Me.FrontPicX6.MaxLength = 4
        Me.FrontPicX6.Name = "FrontPicX6"
        Me.FrontPicX6.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicX6.TabIndex = 1599
        Me.FrontPicX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX6, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicX5
        '
        Me.FrontPicX5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX5.Location = New System.Drawing.Point(89, 29)
        Me.FrontPicX5.MaxLength = 4
        Me.FrontPicX5.Name = "FrontPicX5"
        Me.FrontPicX5.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicX5.TabIndex = 1595
        Me.FrontPicX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX5, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label780
        '
        Me.Label780.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label780.AutoSize = True
        Me.Label780.BackColor = System.Drawing.Color.Transparent
        Me.Label780.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label780.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label780.Location = New System.Drawing.Point(393, 6)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(14, 13)
        Me.Label780.TabIndex = 1613
        Me.Label780.Text = "H"
        '
        'Label785
        '
        Me.Label785.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label785.AutoSize = True
        Me.Label785.BackColor = System.Drawing.Color.Transparent
        Me.Label785.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label785.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label785.Location = New System.Drawing.Point(347, 6)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(17, 13)
        Me.Label785.TabIndex = 1610
        Me.Label785.Text = "W"
        '
        'FrontPicY7
        '
        Me.FrontPicY7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY7.Location = New System.Drawing.Point(134, 79)
        Me.FrontPicY7.MaxLength = 4
        Me.FrontPicY7.Name = "FrontPicY7"
        Me.FrontPicY7.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY7.TabIndex = 1604
        Me.FrontPicY7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY7, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicY6
        '
        Me.FrontPicY6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY6.Location = New System.Drawing.Point(134, 54)
        Me.FrontPicY6.MaxLength = 4
        Me.FrontPicY6.Name = "FrontPicY6"
        Me.FrontPicY6.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY6.TabIndex = 1600
        Me.FrontPicY6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY6, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicY5
        '
        Me.FrontPicY5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY5.Location = New System.Drawing.Point(134, 29)
        Me.FrontPicY5.MaxLength = 4
        Me.FrontPicY5.Name = "FrontPicY5"
        Me.FrontPicY5.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY5.TabIndex = 1596
        Me.FrontPicY5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY5, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización.")
        '
        'FrontPicchk6
        '
        Me.FrontPicchk6.AutoSize = True
        Me.FrontPicchk6.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk6.FlatAppearance.BorderSize = 0
        Me.FrontPicchk6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk6.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk6.Location = New System.Drawing.Point(4, 54)
        Me.FrontPicchk6.Name = "FrontPicchk6"
        Me.FrontPicchk6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk6.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk6.TabIndex = 1470
        Me.FrontPicchk6.Text = "6"
        Me.FrontPicchk6.UseVisualStyleBackColor = False
        '
        'FrontPicchk5
        '
        Me.FrontPicchk5.AutoSize = True
        Me.FrontPicchk5.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk5.FlatAppearance.BorderSize = 0
        Me.FrontPicchk5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.FrontPicchk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk5.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk5.Location = New System.Drawing.Point(4, 29)
        Me.FrontPicchk5.Name = "FrontPicchk5"
        Me.FrontPicchk5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk5.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk5.TabIndex = 1588
        Me.FrontPicchk5.Text = "5"
        Me.FrontPicchk5.UseVisualStyleBackColor = False
        '
        'FrontPicchk7
        '
        Me.FrontPicchk7.AutoSize = True
        Me.FrontPicchk7.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk7.FlatAppearance.BorderSize = 0
        Me.FrontPicchk7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk7.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk7.Location = New System.Drawing.Point(4, 79)
        Me.FrontPicchk7.Name = "FrontPicchk7"
        Me.FrontPicchk7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk7.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk7.TabIndex = 1589
        Me.FrontPicchk7.Text = "7"
        Me.FrontPicchk7.UseVisualStyleBackColor = False
        '
        'FrontPicX7
        '
        Me.FrontPicX7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX7.Location = New System.Drawing.Point(89, 79)
        Me.FrontPicX7.MaxLength = 4
        Me.FrontPicX7.Name = "FrontPicX7"
        Me.FrontPicX7.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicX7.TabIndex = 1603
        Me.FrontPicX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX7, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label786
        '
        Me.Label786.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label786.AutoSize = True
        Me.Label786.BackColor = System.Drawing.Color.Transparent
        Me.Label786.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label786.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label786.Location = New System.Drawing.Point(147, 6)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(12, 13)
        Me.Label786.TabIndex = 1609
        Me.Label786.Text = "Y"
        '
        'Label787
        '
        Me.Label787.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label787.AutoSize = True
        Me.Label787.BackColor = System.Drawing.Color.Transparent
        Me.Label787.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label787.Location = New System.Drawing.Point(101, 6)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(13, 13)
        Me.Label787.TabIndex = 1606
        Me.Label787.Text = "X"
        '
        'Label788
        '
        Me.Label788.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label788.AutoSize = True
        Me.Label788.BackColor = System.Drawing.Color.Transparent
        Me.Label788.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label788.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label788.Location = New System.Drawing.Point(179, 6)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(60, 13)
        Me.Label788.TabIndex = 1639
        Me.Label788.Text = "Goto / Save"
        Me.ToolTip2.SetToolTip(Me.Label788, "Ir / Guardar.")
        '
        'Label789
        '
        Me.Label789.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label789.AutoSize = True
        Me.Label789.BackColor = System.Drawing.Color.Transparent
        Me.Label789.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label789.Location = New System.Drawing.Point(293, 6)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(33, 13)
        Me.Label789.TabIndex = 1647
        Me.Label789.Text = "Zoom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FrontPicX8
        '
        Me.FrontPicX8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX8.Location = New System.Drawing.Point(89, 104)
        Me.FrontPicX8.MaxLength = 4
        Me.FrontPicX8.Name = "FrontPicX8"
        Me.FrontPicX8.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicX8.TabIndex = 1607
        Me.FrontPicX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX8, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicchk8
        '
        Me.FrontPicchk8.AutoSize = True
        Me.FrontPicchk8.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk8.FlatAppearance.BorderSize = 0
        Me.FrontPicchk8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk8.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk8.Location = New System.Drawing.Point(4, 104)
        Me.FrontPicchk8.Name = "FrontPicchk8"
        Me.FrontPicchk8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk8.Size = New System.Drawing.Size(29, 17)
        Me.FrontPicchk8.TabIndex = 1590
        Me.FrontPicchk8.Text = "8"
        Me.FrontPicchk8.UseVisualStyleBackColor = False
        '
        'FrontPicW5
        '
        Me.FrontPicW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW5.Location = New System.Drawing.Point(337, 29)
        Me.FrontPicW5.MaxLength = 4
        Me.FrontPicW5.Name = "FrontPicW5"
        Me.FrontPicW5.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW5.TabIndex = 1611
        Me.FrontPicW5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW5, "Entrar valor para el ancho.")
        '
        'FrontPicY8
        '
        Me.FrontPicY8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY8.Location = New System.Drawing.Point(134, 104)
        Me.FrontPicY8.MaxLength = 4
        Me.FrontPicY8.Name = "FrontPicY8"
        Me.FrontPicY8.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY8.TabIndex = 1608
        Me.FrontPicY8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY8, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicH5
        '
        Me.FrontPicH5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH5.Location = New System.Drawing.Point(381, 29)
        Me.FrontPicH5.MaxLength = 4
        Me.FrontPicH5.Name = "FrontPicH5"
        Me.FrontPicH5.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH5.TabIndex = 1612
        Me.FrontPicH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH5, "Entrar valor para la altura.")
        '
        'FrntPicZoom6
        '
        Me.FrntPicZoom6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom6.AutoSize = True
        Me.FrntPicZoom6.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom6.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom6.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom6.Location = New System.Drawing.Point(295, 54)
        Me.FrntPicZoom6.Name = "FrntPicZoom6"
        Me.FrntPicZoom6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom6.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom6.TabIndex = 1591
        Me.FrntPicZoom6.Text = "6"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom6, "Enfocar.")
        Me.FrntPicZoom6.UseVisualStyleBackColor = False
        '
        'FrontPicW6
        '
        Me.FrontPicW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW6.Location = New System.Drawing.Point(337, 54)
        Me.FrontPicW6.MaxLength = 4
        Me.FrontPicW6.Name = "FrontPicW6"
        Me.FrontPicW6.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW6.TabIndex = 1615
        Me.FrontPicW6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW6, "Entrar valor para el ancho.")
        '
        'FrontPicH6
        '
        Me.FrontPicH6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH6.Location = New System.Drawing.Point(381, 54)
        Me.FrontPicH6.MaxLength = 4
        Me.FrontPicH6.Name = "FrontPicH6"
        Me.FrontPicH6.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH6.TabIndex = 1616
        Me.FrontPicH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH6, "Entrar valor para la altura.")
        '
        'FrntPicZoom7
        '
        Me.FrntPicZoom7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom7.AutoSize = True
        Me.FrntPicZoom7.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom7.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom7.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom7.Location = New System.Drawing.Point(295, 79)
        Me.FrntPicZoom7.Name = "FrntPicZoom7"
        Me.FrntPicZoom7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom7.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom7.TabIndex = 1593
        Me.FrntPicZoom7.Text = "7"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom7, "Enfocar.")
        Me.FrntPicZoom7.UseVisualStyleBackColor = False
        '
        'FrntPicZoom8
        '
        Me.FrntPicZoom8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom8.AutoSize = True
        Me.FrntPicZoom8.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom8.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom8.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom8.Location = New System.Drawing.Point(295, 104)
        Me.FrntPicZoom8.Name = "FrntPicZoom8"
        Me.FrntPicZoom8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom8.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom8.TabIndex = 1594
        Me.FrntPicZoom8.Text = "8"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom8, "Enfocar.")
        Me.FrntPicZoom8.UseVisualStyleBackColor = False
        '
        'FrontPicH7
        '
        Me.FrontPicH7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH7.Location = New System.Drawing.Point(381, 79)
        Me.FrontPicH7.MaxLength = 4
        Me.FrontPicH7.Name = "FrontPicH7"
        Me.FrontPicH7.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH7.TabIndex = 1620
        Me.FrontPicH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH7, "Entrar valor para la altura.")
        '
        'FrontPicW8
        '
        Me.FrontPicW8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW8.Location = New System.Drawing.Point(337, 104)
        Me.FrontPicW8.MaxLength = 4
        Me.FrontPicW8.Name = "FrontPicW8"
        Me.FrontPicW8.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW8.TabIndex = 1623
        Me.FrontPicW8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW8, "Entrar valor para el ancho.")
        '
        'FrontPicH8
        '
        Me.FrontPicH8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH8.Location = New System.Drawing.Point(381, 104)
        Me.FrontPicH8.MaxLength = 4
        Me.FrontPicH8.Name = "FrontPicH8"
        Me.FrontPicH8.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH8.TabIndex = 1624
        Me.FrontPicH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH8, "Entrar valor para la altura.")
        '
        'FrontPicW7
        '
        Me.FrontPicW7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW7.Location = New System.Drawing.Point(337, 79)
        Me.FrontPicW7.MaxLength = 4
        Me.FrontPicW7.Name = "FrontPicW7"
        Me.FrontPicW7.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW7.TabIndex = 1619
        Me.FrontPicW7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW7, "Entrar valor para el ancho.")
        '
        'FrontPicTimAct5
        '
        Me.FrontPicTimAct5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct5.AutoSize = True
        Me.FrontPicTimAct5.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct5.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct5.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct5.Location = New System.Drawing.Point(797, 29)
        Me.FrontPicTimAct5.Name = "FrontPicTimAct5"
        Me.FrontPicTimAct5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct5.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct5.TabIndex = 1665
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct5, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct5.UseVisualStyleBackColor = False
        '
        'FrntPicZoom5
        '
        Me.FrntPicZoom5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom5.AutoSize = True
        Me.FrntPicZoom5.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom5.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom5.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom5.Location = New System.Drawing.Point(295, 29)
        Me.FrntPicZoom5.Name = "FrntPicZoom5"
        Me.FrntPicZoom5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom5.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom5.TabIndex = 1592
        Me.FrntPicZoom5.Text = "5"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom5, "Enfocar.")
        Me.FrntPicZoom5.UseVisualStyleBackColor = False
        '
        'ResetFrntPicZoomSvs2
        '
        Me.ResetFrntPicZoomSvs2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetFrntPicZoomSvs2.BackColor = System.Drawing.Color.Black
        Me.ResetFrntPicZoomSvs2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetFrntPicZoomSvs2.Image = My.Resources.Resources.hand_point
        Me.ResetFrntPicZoomSvs2.Location = New System.Drawing.Point(395, 136)
        Me.ResetFrntPicZoomSvs2.Name = "ResetFrntPicZoomSvs2"
        Me.ResetFrntPicZoomSvs2.Size = New System.Drawing.Size(10, 10)
        Me.ResetFrntPicZoomSvs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetFrntPicZoomSvs2.TabIndex = 1644
        Me.ResetFrntPicZoomSvs2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ResetFrntPicZoomSvs2, "Reset Saved Picture Sizes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Res" & _
                "etear Tamaños de Fotos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardadas.")
        '
        'Label790
        '
        Me.Label790.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label790.AutoSize = True
        Me.Label790.BackColor = System.Drawing.Color.Transparent
        Me.Label790.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label790.ForeColor = System.Drawing.Color.White
        Me.Label790.Location = New System.Drawing.Point(337, 135)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(35, 11)
        Me.Label790.TabIndex = 1645
        Me.Label790.Text = "Reset all"
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label791
        '
        Me.Label791.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label791.AutoSize = True
        Me.Label791.BackColor = System.Drawing.Color.Transparent
        Me.Label791.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.ForeColor = System.Drawing.Color.White
        Me.Label791.Location = New System.Drawing.Point(89, 135)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(35, 11)
        Me.Label791.TabIndex = 1910
        Me.Label791.Text = "Reset all"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrntPicSZSv5
        '
        Me.FrntPicSZSv5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicSZSv5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv5.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv5.Location = New System.Drawing.Point(453, 30)
        Me.FrntPicSZSv5.Name = "FrntPicSZSv5"
        Me.FrntPicSZSv5.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv5.TabIndex = 1911
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv5, "Save Front Picture 5 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fot" & _
                "ografía 5.")
        Me.FrntPicSZSv5.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv6
        '
        Me.FrntPicSZSv6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicSZSv6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv6.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv6.Location = New System.Drawing.Point(453, 55)
        Me.FrntPicSZSv6.Name = "FrntPicSZSv6"
        Me.FrntPicSZSv6.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv6.TabIndex = 1912
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv6, "Save Front Picture 6 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fot" & _
                "ografía 6.")
        Me.FrntPicSZSv6.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv7
        '
        Me.FrntPicSZSv7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicSZSv7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv7.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv7.Location = New System.Drawing.Point(453, 80)
        Me.FrntPicSZSv7.Name = "FrntPicSZSv7"
        Me.FrntPicSZSv7.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv7.TabIndex = 1913
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv7, "Save Front Picture 7 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fot" & _
                "ografía 7.")
        Me.FrntPicSZSv7.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv8
        '
        Me.FrntPicSZSv8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicSZSv8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv8.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv8.Location = New System.Drawing.Point(453, 105)
        Me.FrntPicSZSv8.Name = "FrntPicSZSv8"
        Me.FrntPicSZSv8.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv8.TabIndex = 1914
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv8, "Save Front Picture 8 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fot" & _
                "ografía 8.")
        Me.FrntPicSZSv8.UseVisualStyleBackColor = True
        '
        'FrontPicTimng5
        '
        Me.FrontPicTimng5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng5.Location = New System.Drawing.Point(516, 29)
        Me.FrontPicTimng5.Name = "FrontPicTimng5"
        Me.FrontPicTimng5.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng5.TabIndex = 1922
        Me.FrontPicTimng5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng5, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng6
        '
        Me.FrontPicTimng6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng6.Location = New System.Drawing.Point(516, 54)
        Me.FrontPicTimng6.Name = "FrontPicTimng6"
        Me.FrontPicTimng6.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng6.TabIndex = 1923
        Me.FrontPicTimng6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng6, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng7
        '
        Me.FrontPicTimng7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng7.Location = New System.Drawing.Point(516, 79)
        Me.FrontPicTimng7.Name = "FrontPicTimng7"
        Me.FrontPicTimng7.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng7.TabIndex = 1924
        Me.FrontPicTimng7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng7, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng8
        '
        Me.FrontPicTimng8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng8.Location = New System.Drawing.Point(516, 104)
        Me.FrontPicTimng8.Name = "FrontPicTimng8"
        Me.FrontPicTimng8.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng8.TabIndex = 1925
        Me.FrontPicTimng8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng8, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimAct6
        '
        Me.FrontPicTimAct6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct6.AutoSize = True
        Me.FrontPicTimAct6.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct6.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct6.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct6.Location = New System.Drawing.Point(797, 54)
        Me.FrontPicTimAct6.Name = "FrontPicTimAct6"
        Me.FrontPicTimAct6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct6.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct6.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct6, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct6.UseVisualStyleBackColor = False
        '
        'FrontPicTimAct7
        '
        Me.FrontPicTimAct7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct7.AutoSize = True
        Me.FrontPicTimAct7.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct7.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct7.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct7.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct7.Location = New System.Drawing.Point(797, 79)
        Me.FrontPicTimAct7.Name = "FrontPicTimAct7"
        Me.FrontPicTimAct7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct7.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct7.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct7, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct7.UseVisualStyleBackColor = False
        '
        'FrontPicTimAct8
        '
        Me.FrontPicTimAct8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct8.AutoSize = True
        Me.FrontPicTimAct8.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct8.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct8.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct8.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct8.Location = New System.Drawing.Point(797, 104)
        Me.FrontPicTimAct8.Name = "FrontPicTimAct8"
        Me.FrontPicTimAct8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct8.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct8.TabIndex = 1929
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct8, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct8.UseVisualStyleBackColor = False
        '
        'FrontPicTimActAll2
        '
        Me.FrontPicTimActAll2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimActAll2.AutoSize = True
        Me.FrontPicTimActAll2.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimActAll2.FlatAppearance.BorderSize = 0
        Me.FrontPicTimActAll2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimActAll2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimActAll2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimActAll2.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimActAll2.Location = New System.Drawing.Point(797, 129)
        Me.FrontPicTimActAll2.Name = "FrontPicTimActAll2"
        Me.FrontPicTimActAll2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimActAll2.Size = New System.Drawing.Size(12, 24)
        Me.FrontPicTimActAll2.TabIndex = 1930
        Me.ToolTip2.SetToolTip(Me.FrontPicTimActAll2, "Select and activate all pictures movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select" & _
                "ionar y Activar Movimiento en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todas las fotografías.")
        Me.FrontPicTimActAll2.UseVisualStyleBackColor = False
        '
        'Label792
        '
        Me.Label792.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label792.AutoSize = True
        Me.Label792.BackColor = System.Drawing.Color.Transparent
        Me.Label792.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.ForeColor = System.Drawing.Color.White
        Me.Label792.Location = New System.Drawing.Point(519, 135)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(39, 11)
        Me.Label792.TabIndex = 1702
        Me.Label792.Text = "Select All:"
        '
        'FrntPicLocSv5
        '
        Me.FrntPicLocSv5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicLocSv5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv5.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv5.Location = New System.Drawing.Point(201, 30)
        Me.FrntPicLocSv5.Name = "FrntPicLocSv5"
        Me.FrntPicLocSv5.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv5.TabIndex = 1932
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv5, "Goto and Save Front Picture 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la direcció" & _
                "n para la fotografía 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrntPicLocSv5.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv6
        '
        Me.FrntPicLocSv6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicLocSv6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv6.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv6.Location = New System.Drawing.Point(201, 55)
        Me.FrntPicLocSv6.Name = "FrntPicLocSv6"
        Me.FrntPicLocSv6.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv6.TabIndex = 1933
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv6, "Goto and Save Front Picture 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la direcció" & _
                "n para la fotografía 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrntPicLocSv6.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv7
        '
        Me.FrntPicLocSv7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicLocSv7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv7.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv7.Location = New System.Drawing.Point(201, 80)
        Me.FrntPicLocSv7.Name = "FrntPicLocSv7"
        Me.FrntPicLocSv7.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv7.TabIndex = 1934
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv7, "Goto and Save Front Picture 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la direcció" & _
                "n para la fotografía 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrntPicLocSv7.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv8
        '
        Me.FrntPicLocSv8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrntPicLocSv8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv8.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv8.Location = New System.Drawing.Point(201, 105)
        Me.FrntPicLocSv8.Name = "FrntPicLocSv8"
        Me.FrntPicLocSv8.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv8.TabIndex = 1935
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv8, "Goto and Save Front Picture 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la direcció" & _
                "n para la fotografía 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrntPicLocSv8.UseVisualStyleBackColor = True
        '
        'Label775
        '
        Me.Label775.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label775.AutoSize = True
        Me.Label775.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label775.Location = New System.Drawing.Point(590, 6)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(73, 13)
        Me.Label775.TabIndex = 1936
        Me.Label775.Text = "Front Pictures"
        '
        'Label893
        '
        Me.Label893.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label893.AutoSize = True
        Me.Label893.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label893.Location = New System.Drawing.Point(682, 6)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(80, 13)
        Me.Label893.TabIndex = 1937
        Me.Label893.Text = "Screen Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FrontSelect5
        '
        Me.FrontSelect5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect5.AutoSize = True
        Me.FrontSelect5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect5.ForeColor = System.Drawing.Color.White
        Me.FrontSelect5.Location = New System.Drawing.Point(620, 32)
        Me.FrontSelect5.Name = "FrontSelect5"
        Me.FrontSelect5.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect5.TabIndex = 1938
        Me.ToolTip2.SetToolTip(Me.FrontSelect5, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Fre" & _
                "nte # 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect5.UseVisualStyleBackColor = True
        '
        'ExternPicSelect5
        '
        Me.ExternPicSelect5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect5.AutoSize = True
        Me.ExternPicSelect5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect5.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect5.Location = New System.Drawing.Point(716, 32)
        Me.ExternPicSelect5.Name = "ExternPicSelect5"
        Me.ExternPicSelect5.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect5.TabIndex = 1940
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect5, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor" & _
                " Externo.")
        Me.ExternPicSelect5.UseVisualStyleBackColor = True
        '
        'FrontSelecAll2
        '
        Me.FrontSelecAll2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelecAll2.AutoSize = True
        Me.FrontSelecAll2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontSelecAll2.FlatAppearance.BorderSize = 0
        Me.FrontSelecAll2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelecAll2.ForeColor = System.Drawing.Color.White
        Me.FrontSelecAll2.Location = New System.Drawing.Point(620, 135)
        Me.FrontSelecAll2.Name = "FrontSelecAll2"
        Me.FrontSelecAll2.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelecAll2.TabIndex = 1941
        Me.ToolTip2.SetToolTip(Me.FrontSelecAll2, "Seleccionar todas las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fotografías para movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelecAll2.UseVisualStyleBackColor = True
        '
        'ExternalSelecAll2
        '
        Me.ExternalSelecAll2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternalSelecAll2.AutoSize = True
        Me.ExternalSelecAll2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExternalSelecAll2.FlatAppearance.BorderSize = 0
        Me.ExternalSelecAll2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternalSelecAll2.ForeColor = System.Drawing.Color.White
        Me.ExternalSelecAll2.Location = New System.Drawing.Point(716, 135)
        Me.ExternalSelecAll2.Name = "ExternalSelecAll2"
    End Sub
End Class
