Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        '
        'playerH7
        '
        Me.playerH7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH7.Location = New System.Drawing.Point(415, 83)
        Me.playerH7.MaxLength = 4
        Me.playerH7.Name = "playerH7"
        Me.playerH7.Size = New System.Drawing.Size(39, 18)
        Me.playerH7.TabIndex = 1620
        Me.playerH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerW8
        '
        Me.playerW8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW8.Location = New System.Drawing.Point(363, 109)
        Me.playerW8.MaxLength = 4
        Me.playerW8.Name = "playerW8"
        Me.playerW8.Size = New System.Drawing.Size(39, 18)
        Me.playerW8.TabIndex = 1623
        Me.playerW8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH8
        '
        Me.playerH8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH8.Location = New System.Drawing.Point(415, 109)
        Me.playerH8.MaxLength = 4
        Me.playerH8.Name = "playerH8"
        Me.playerH8.Size = New System.Drawing.Size(39, 18)
        Me.playerH8.TabIndex = 1624
        Me.playerH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PlayerLocGo7
        '
        Me.PlayerLocGo7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo7.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo7.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.PlayerLocGo7.Location = New System.Drawing.Point(475, 86)
        Me.PlayerLocGo7.Name = "PlayerLocGo7"
        Me.PlayerLocGo7.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo7.TabIndex = 1634
        Me.PlayerLocGo7.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerLocGo7, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visualizador del Reproductor" & _
        " a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & _
        "na nueva localización.")
        '
        'playerlocSave7
        '
        Me.playerlocSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave7.BackColor = System.Drawing.Color.Black
        Me.playerlocSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave7.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.playerlocSave7.Location = New System.Drawing.Point(517, 86)
        Me.playerlocSave7.Name = "playerlocSave7"
        Me.playerlocSave7.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave7.TabIndex = 1642
        Me.playerlocSave7.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerlocSave7, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear e" & _
        "l visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s" & _
        "u localización original.")
        '
        'playerlocSave8
        '
        Me.playerlocSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave8.BackColor = System.Drawing.Color.Black
        Me.playerlocSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave8.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.playerlocSave8.Location = New System.Drawing.Point(517, 112)
        Me.playerlocSave8.Name = "playerlocSave8"
        Me.playerlocSave8.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave8.TabIndex = 1643
        Me.playerlocSave8.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerlocSave8, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear e" & _
        "l visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s" & _
        "u localización original.")
        '
        'playerW7
        '
        Me.playerW7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW7.Location = New System.Drawing.Point(363, 83)
        Me.playerW7.MaxLength = 4
        Me.playerW7.Name = "playerW7"
        Me.playerW7.Size = New System.Drawing.Size(39, 18)
        Me.playerW7.TabIndex = 1619
        Me.playerW7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label7.Location = New System.Drawing.Point(549, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 1648
        Me.Label7.Text = "Movement"
        '
        'playerbounce5
        '
        Me.playerbounce5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce5.AutoSize = True
        Me.playerbounce5.BackColor = System.Drawing.Color.Black
        Me.playerbounce5.Enabled = False
        Me.playerbounce5.FlatAppearance.BorderSize = 0
        Me.playerbounce5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce5.ForeColor = System.Drawing.Color.White
        Me.playerbounce5.Location = New System.Drawing.Point(683, 29)
        Me.playerbounce5.Name = "playerbounce5"
        Me.playerbounce5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce5.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce5.TabIndex = 1664
        Me.playerbounce5.Text = "5"
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerbounce5, "Select Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce5.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label45.Location = New System.Drawing.Point(738, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 1607
        Me.Label45.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'playerbounce6
        '
        Me.playerbounce6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce6.AutoSize = True
        Me.playerbounce6.BackColor = System.Drawing.Color.Black
        Me.playerbounce6.Enabled = False
        Me.playerbounce6.FlatAppearance.BorderSize = 0
        Me.playerbounce6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce6.ForeColor = System.Drawing.Color.White
        Me.playerbounce6.Location = New System.Drawing.Point(683, 56)
        Me.playerbounce6.Name = "playerbounce6"
        Me.playerbounce6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce6.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce6.TabIndex = 1665
        Me.playerbounce6.Text = "6"
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerbounce6, "Select Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce6.UseVisualStyleBackColor = False
        '
        'playerbounce7
        '
        Me.playerbounce7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce7.AutoSize = True
        Me.playerbounce7.BackColor = System.Drawing.Color.Black
        Me.playerbounce7.Enabled = False
        Me.playerbounce7.FlatAppearance.BorderSize = 0
        Me.playerbounce7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce7.ForeColor = System.Drawing.Color.White
        Me.playerbounce7.Location = New System.Drawing.Point(683, 83)
        Me.playerbounce7.Name = "playerbounce7"
        Me.playerbounce7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce7.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce7.TabIndex = 1666
        Me.playerbounce7.Text = "7"
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerbounce7, "Select Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce7.UseVisualStyleBackColor = False
        '
        'playerbounce8
        '
        Me.playerbounce8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce8.AutoSize = True
        Me.playerbounce8.BackColor = System.Drawing.Color.Black
        Me.playerbounce8.Enabled = False
        Me.playerbounce8.FlatAppearance.BorderSize = 0
        Me.playerbounce8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce8.ForeColor = System.Drawing.Color.White
        Me.playerbounce8.Location = New System.Drawing.Point(683, 110)
        Me.playerbounce8.Name = "playerbounce8"
        Me.playerbounce8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce8.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce8.TabIndex = 1667
        Me.playerbounce8.Text = "8"
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerbounce8, "Select Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce8.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(787, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 1649
        Me.Label55.Text = "Activate"
        '
        'PlayerT1
        '
        Me.PlayerT1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT1.Location = New System.Drawing.Point(617, 28)
        Me.PlayerT1.MaxLength = 6
        Me.PlayerT1.Name = "PlayerT1"
        Me.PlayerT1.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT1.TabIndex = 1612
        Me.PlayerT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT1, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo.")
        '
        'PlayerT2
        '
        Me.PlayerT2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT2.Location = New System.Drawing.Point(617, 55)
        Me.PlayerT2.MaxLength = 6
        Me.PlayerT2.Name = "PlayerT2"
        Me.PlayerT2.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT2.TabIndex = 1613
        Me.PlayerT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT2, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerT4
        '
        Me.PlayerT4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT4.Location = New System.Drawing.Point(617, 109)
        Me.PlayerT4.MaxLength = 6
        Me.PlayerT4.Name = "PlayerT4"
        Me.PlayerT4.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT4.TabIndex = 1616
        Me.PlayerT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT4, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerT5
        '
        Me.PlayerT5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT5.Location = New System.Drawing.Point(736, 28)
        Me.PlayerT5.MaxLength = 6
        Me.PlayerT5.Name = "PlayerT5"
        Me.PlayerT5.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT5.TabIndex = 1614
        Me.PlayerT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT5, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerT6
        '
        Me.PlayerT6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT6.Location = New System.Drawing.Point(736, 55)
        Me.PlayerT6.MaxLength = 6
        Me.PlayerT6.Name = "PlayerT6"
        Me.PlayerT6.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT6.TabIndex = 1617
        Me.PlayerT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT6, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerT7
        '
        Me.PlayerT7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT7.Location = New System.Drawing.Point(736, 82)
        Me.PlayerT7.MaxLength = 6
        Me.PlayerT7.Name = "PlayerT7"
        Me.PlayerT7.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT7.TabIndex = 1618
        Me.PlayerT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT7, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerT8
        '
        Me.PlayerT8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT8.Location = New System.Drawing.Point(736, 109)
        Me.PlayerT8.MaxLength = 6
        Me.PlayerT8.Name = "PlayerT8"
        Me.PlayerT8.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT8.TabIndex = 1616
        Me.PlayerT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT8, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.BackColor = System.Drawing.Color.Transparent
        Me.Label482.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.White
        Me.Label482.Location = New System.Drawing.Point(736, 132)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(0, 13)
        Me.Label482.TabIndex = 1654
        '
        'SelectAllmPlayers
        '
        Me.SelectAllmPlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectAllmPlayers.AutoSize = True
        Me.SelectAllmPlayers.BackColor = System.Drawing.Color.Black
        Me.SelectAllmPlayers.Enabled = False
        Me.SelectAllmPlayers.FlatAppearance.BorderSize = 0
        Me.SelectAllmPlayers.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.SelectAllmPlayers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectAllmPlayers.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllmPlayers.ForeColor = System.Drawing.Color.White
        Me.SelectAllmPlayers.Location = New System.Drawing.Point(671, 136)
        Me.SelectAllmPlayers.Name = "SelectAllmPlayers"
        Me.SelectAllmPlayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectAllmPlayers.Size = New System.Drawing.Size(53, 15)
        Me.SelectAllmPlayers.TabIndex = 1703
        Me.SelectAllmPlayers.Text = "Select All"
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.SelectAllmPlayers, "Select all." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar todos.")
        Me.SelectAllmPlayers.UseVisualStyleBackColor = False
        '
        'PlayerTimActv
        '
        Me.PlayerTimActv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PlayerTimActv.AutoSize = True
        Me.PlayerTimActv.BackColor = System.Drawing.Color.Black
        Me.PlayerTimActv.FlatAppearance.BorderSize = 0
        Me.PlayerTimActv.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.PlayerTimActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerTimActv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerTimActv.ForeColor = System.Drawing.Color.White
        Me.PlayerTimActv.Location = New System.Drawing.Point(803, 28)
        Me.PlayerTimActv.Name = "PlayerTimActv"
        Me.PlayerTimActv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlayerTimActv.Size = New System.Drawing.Size(12, 20)
        Me.PlayerTimActv.TabIndex = 1665
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerTimActv, "Activate movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar movimiento.")
        Me.PlayerTimActv.UseVisualStyleBackColor = False
        '
        'PlayerT3
        '
        Me.PlayerT3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayerT3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerT3.Location = New System.Drawing.Point(617, 82)
        Me.PlayerT3.MaxLength = 6
        Me.PlayerT3.Name = "PlayerT3"
        Me.PlayerT3.Size = New System.Drawing.Size(43, 20)
        Me.PlayerT3.TabIndex = 1704
        Me.PlayerT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerT3, "Enter Movement Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Playerchk5
        '
        Me.Playerchk5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk5.AutoSize = True
        Me.Playerchk5.BackColor = System.Drawing.Color.Black
        Me.Playerchk5.Enabled = False
        Me.Playerchk5.FlatAppearance.BorderSize = 0
        Me.Playerchk5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk5.ForeColor = System.Drawing.Color.White
        Me.Playerchk5.Location = New System.Drawing.Point(300, 29)
        Me.Playerchk5.Name = "Playerchk5"
        Me.Playerchk5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk5.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk5.TabIndex = 1592
        Me.Playerchk5.Text = "5"
        Me.Playerchk5.UseVisualStyleBackColor = False
        '
        'PlayerLocGo8
        '
        Me.PlayerLocGo8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo8.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo8.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.PlayerLocGo8.Location = New System.Drawing.Point(475, 112)
        Me.PlayerLocGo8.Name = "PlayerLocGo8"
        Me.PlayerLocGo8.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo8.TabIndex = 1635
        Me.PlayerLocGo8.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.PlayerLocGo8, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visualizador del Reproductor" & _
        " a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & _
        "na nueva localización.")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(845, 163)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "Players / Playlists Options"
        '
        'ToolTip1
        '
        Me.ToolTip1.SetToolTip(Me.TabPage3, "Opciones para Reproductores y Listados.")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.24633!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.045293!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.39132!))
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst8, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst7, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst6, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst5, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst4, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst3, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst2, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicRst1, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave8, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave7, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave5, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label483, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave6, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label478, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave8, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave7, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label480, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave6, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicSave1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.playerFontSave1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label481, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label565, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave8, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label429, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label93, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave7, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label80, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave6, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label567, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label566, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave5, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label568, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label484, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave4, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.playerColorSave3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1238, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1276, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz2, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz3, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz5, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz6, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz7, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListSiz8, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc1, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc2, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc3, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc4, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc5, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc6, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc7, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PlayerListLoc8, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RecallSvdLClr, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RecallSvdLFnt, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RecallSvdLSz, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RecallSvdLloc, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RecallAllPpics, 9, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.playerPicAllLoad, 9, 1)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(837, 150)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'playerPicRst8
        '
        Me.playerPicRst8.AllowDrop = True
        Me.playerPicRst8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst8.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst8.FlatAppearance.BorderSize = 0
        Me.playerPicRst8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst8.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst8.Location = New System.Drawing.Point(676, 133)
        Me.playerPicRst8.Name = "playerPicRst8"
        Me.playerPicRst8.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst8.TabIndex = 1741
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst8, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst8.UseVisualStyleBackColor = False
        '
        'playerPicRst7
        '
        Me.playerPicRst7.AllowDrop = True
        Me.playerPicRst7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst7.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst7.FlatAppearance.BorderSize = 0
        Me.playerPicRst7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst7.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst7.Location = New System.Drawing.Point(601, 133)
        Me.playerPicRst7.Name = "playerPicRst7"
        Me.playerPicRst7.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst7.TabIndex = 1740
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst7, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst7.UseVisualStyleBackColor = False
        '
        'playerPicRst6
        '
        Me.playerPicRst6.AllowDrop = True
        Me.playerPicRst6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst6.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst6.FlatAppearance.BorderSize = 0
        Me.playerPicRst6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst6.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst6.Location = New System.Drawing.Point(526, 133)
        Me.playerPicRst6.Name = "playerPicRst6"
        Me.playerPicRst6.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst6.TabIndex = 1739
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst6, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst6.UseVisualStyleBackColor = False
        '
        'playerPicRst5
        '
        Me.playerPicRst5.AllowDrop = True
        Me.playerPicRst5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst5.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst5.FlatAppearance.BorderSize = 0
        Me.playerPicRst5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst5.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst5.Location = New System.Drawing.Point(451, 133)
        Me.playerPicRst5.Name = "playerPicRst5"
        Me.playerPicRst5.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst5.TabIndex = 1738
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst5, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst5.UseVisualStyleBackColor = False
        '
        'playerPicRst4
        '
        Me.playerPicRst4.AllowDrop = True
        Me.playerPicRst4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst4.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst4.FlatAppearance.BorderSize = 0
        Me.playerPicRst4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst4.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst4.Location = New System.Drawing.Point(376, 133)
        Me.playerPicRst4.Name = "playerPicRst4"
        Me.playerPicRst4.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst4.TabIndex = 1737
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst4, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst4.UseVisualStyleBackColor = False
        '
        'playerPicRst3
        '
        Me.playerPicRst3.AllowDrop = True
        Me.playerPicRst3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst3.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst3.FlatAppearance.BorderSize = 0
        Me.playerPicRst3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst3.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst3.Location = New System.Drawing.Point(301, 133)
        Me.playerPicRst3.Name = "playerPicRst3"
        Me.playerPicRst3.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst3.TabIndex = 1736
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst3, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst3.UseVisualStyleBackColor = False
        '
        'playerPicRst2
        '
        Me.playerPicRst2.AllowDrop = True
        Me.playerPicRst2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst2.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst2.FlatAppearance.BorderSize = 0
        Me.playerPicRst2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst2.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst2.Location = New System.Drawing.Point(226, 133)
        Me.playerPicRst2.Name = "playerPicRst2"
        Me.playerPicRst2.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst2.TabIndex = 1735
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst2, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst2.UseVisualStyleBackColor = False
        '
        'playerPicRst1
        '
        Me.playerPicRst1.AllowDrop = True
        Me.playerPicRst1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicRst1.BackColor = System.Drawing.Color.Transparent
        Me.playerPicRst1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicRst1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicRst1.FlatAppearance.BorderSize = 0
        Me.playerPicRst1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicRst1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicRst1.Image = Global.PELNELIA.My.Resources.Resources.key
        Me.playerPicRst1.Location = New System.Drawing.Point(151, 133)
        Me.playerPicRst1.Name = "playerPicRst1"
        Me.playerPicRst1.Size = New System.Drawing.Size(10, 10)
        Me.playerPicRst1.TabIndex = 1734
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicRst1, "Resetear las configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "guardadas del Reproductor.")
        Me.playerPicRst1.UseVisualStyleBackColor = False
        '
        'playerFontSave8
        '
        Me.playerFontSave8.AllowDrop = True
        Me.playerFontSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave8.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave8.FlatAppearance.BorderSize = 0
        Me.playerFontSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave8.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.playerFontSave8.Location = New System.Drawing.Point(676, 69)
        Me.playerFontSave8.Name = "playerFontSave8"
        Me.playerFontSave8.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave8.TabIndex = 1793
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerFontSave8, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave8.UseVisualStyleBackColor = False
        '
        'playerFontSave7
        '
        Me.playerFontSave7.AllowDrop = True
        Me.playerFontSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave7.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave7.FlatAppearance.BorderSize = 0
        Me.playerFontSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave7.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.playerFontSave7.Location = New System.Drawing.Point(601, 69)
        Me.playerFontSave7.Name = "playerFontSave7"
        Me.playerFontSave7.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave7.TabIndex = 1792
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerFontSave7, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave7.UseVisualStyleBackColor = False
        '
        'playerFontSave5
        '
        Me.playerFontSave5.AllowDrop = True
        Me.playerFontSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave5.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave5.FlatAppearance.BorderSize = 0
        Me.playerFontSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave5.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.playerFontSave5.Location = New System.Drawing.Point(451, 69)
        Me.playerFontSave5.Name = "playerFontSave5"
        Me.playerFontSave5.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave5.TabIndex = 1790
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerFontSave5, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave5.UseVisualStyleBackColor = False
        '
        'Label483
        '
        Me.Label483.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label483.AutoSize = True
        Me.Label483.BackColor = System.Drawing.Color.Transparent
        Me.Label483.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label483.Location = New System.Drawing.Point(727, 4)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(100, 13)
        Me.Label483.TabIndex = 1742
        Me.Label483.Text = "Load  Saved Settings"
        '
        'playerFontSave6
        '
        Me.playerFontSave6.AllowDrop = True
        Me.playerFontSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave6.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave6.FlatAppearance.BorderSize = 0
        Me.playerFontSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave6.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.playerFontSave6.Location = New System.Drawing.Point(526, 69)
        Me.playerFontSave6.Name = "playerFontSave6"
        Me.playerFontSave6.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave6.TabIndex = 1791
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerFontSave6, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave6.UseVisualStyleBackColor = False
        '
        'Label478
        '
        Me.Label478.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label478.AutoSize = True
        Me.Label478.BackColor = System.Drawing.Color.Transparent
        Me.Label478.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label478.Location = New System.Drawing.Point(658, 4)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(45, 13)
        Me.Label478.TabIndex = 1760
        Me.Label478.Text = "Player 8"
        '
        'playerPicSave8
        '
        Me.playerPicSave8.AllowDrop = True
        Me.playerPicSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave8.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave8.FlatAppearance.BorderSize = 0
        Me.playerPicSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave8.Image = Global.PELNELIA.My.Resources.Resources.photo
        Me.playerPicSave8.Location = New System.Drawing.Point(676, 27)
        Me.playerPicSave8.Name = "playerPicSave8"
        Me.playerPicSave8.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave8.TabIndex = 1732
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicSave8, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave8.UseVisualStyleBackColor = False
        '
        'playerPicSave7
        '
        Me.playerPicSave7.AllowDrop = True
        Me.playerPicSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave7.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave7.FlatAppearance.BorderSize = 0
        Me.playerPicSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave7.Image = Global.PELNELIA.My.Resources.Resources.photo
        Me.playerPicSave7.Location = New System.Drawing.Point(601, 27)
        Me.playerPicSave7.Name = "playerPicSave7"
        Me.playerPicSave7.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave7.TabIndex = 1730
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicSave7, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave7.UseVisualStyleBackColor = False
        '
        'Label480
        '
        Me.Label480.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label480.AutoSize = True
        Me.Label480.BackColor = System.Drawing.Color.Transparent
        Me.Label480.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label480.Location = New System.Drawing.Point(583, 4)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(45, 13)
        Me.Label480.TabIndex = 1759
        Me.Label480.Text = "Player 7"
        '
        'playerPicSave6
        '
        Me.playerPicSave6.AllowDrop = True
        Me.playerPicSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave6.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave6.FlatAppearance.BorderSize = 0
        Me.playerPicSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave6.Image = Global.PELNELIA.My.Resources.Resources.photo
        Me.playerPicSave6.Location = New System.Drawing.Point(526, 27)
        Me.playerPicSave6.Name = "playerPicSave6"
        Me.playerPicSave6.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave6.TabIndex = 1728
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerPicSave6, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave6.UseVisualStyleBackColor = False
        '
        'playerFontSave4
        '
        Me.playerFontSave4.AllowDrop = True
        Me.playerFontSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave4.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave4.FlatAppearance.BorderSize = 0
        Me.playerFontSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave4.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.playerFontSave4.Location = New System.Drawing.Point(376, 69)
        Me.playerFontSave4.Name = "playerFontSave4"
        Me.playerFontSave4.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave4.TabIndex = 1789
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.playerFontSave4, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave4.UseVisualStyleBackColor = False
        '
        'playerPicSave5
        '
        Me.playerPicSave5.AllowDrop = True
        Me.playerPicSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave5.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave5.FlatAppearance.BorderSize = 0
        Me.playerPicSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
