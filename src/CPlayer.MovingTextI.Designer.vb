Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        '
        'Label639
        '
        Me.Label639.Size = New System.Drawing.Size(36, 26)
        Me.Label639.TabIndex = 1869
        Me.Label639.Text = "Action" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Code"
        '
        'ActionCode4
        '
        Me.ActionCode4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode4.BackColor = System.Drawing.Color.White
        Me.ActionCode4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode4.ForeColor = System.Drawing.Color.Black
        Me.ActionCode4.Location = New System.Drawing.Point(466, 131)
        Me.ActionCode4.Name = "ActionCode4"
        Me.ActionCode4.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode4.TabIndex = 1675
        Me.ActionCode4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode4, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose the Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a Programar en el Texto.")
        '
        'ActionCode3
        '
        Me.ActionCode3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode3.BackColor = System.Drawing.Color.White
        Me.ActionCode3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode3.ForeColor = System.Drawing.Color.Black
        Me.ActionCode3.Location = New System.Drawing.Point(466, 99)
        Me.ActionCode3.Name = "ActionCode3"
        Me.ActionCode3.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode3.TabIndex = 1674
        Me.ActionCode3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode3, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose the Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a Programar en el Texto.")
        '
        'ActionCode2
        '
        Me.ActionCode2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode2.BackColor = System.Drawing.Color.White
        Me.ActionCode2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode2.ForeColor = System.Drawing.Color.Black
        Me.ActionCode2.Location = New System.Drawing.Point(466, 68)
        Me.ActionCode2.Name = "ActionCode2"
        Me.ActionCode2.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode2.TabIndex = 1673
        Me.ActionCode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode2, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose the Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a Programar en el Texto.")
        '
        'sMtFBackColor1
        '
        Me.sMtFBackColor1.AllowDrop = True
        Me.sMtFBackColor1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor1.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor1.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor1.Image = My.Resources.Resources.palette
        Me.sMtFBackColor1.Location = New System.Drawing.Point(698, 39)
        Me.sMtFBackColor1.Name = "sMtFBackColor1"
        Me.sMtFBackColor1.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor1.TabIndex = 1778
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor1, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del Trasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor1.UseVisualStyleBackColor = False
        '
        'sMtFBackColor2
        '
        Me.sMtFBackColor2.AllowDrop = True
        Me.sMtFBackColor2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor2.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor2.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor2.Image = My.Resources.Resources.palette
        Me.sMtFBackColor2.Location = New System.Drawing.Point(698, 70)
        Me.sMtFBackColor2.Name = "sMtFBackColor2"
        Me.sMtFBackColor2.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor2.TabIndex = 1779
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor2, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del Trasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor2.UseVisualStyleBackColor = False
        '
        'sMtFBackColor3
        '
        Me.sMtFBackColor3.AllowDrop = True
        Me.sMtFBackColor3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor3.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor3.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor3.Image = My.Resources.Resources.palette
        Me.sMtFBackColor3.Location = New System.Drawing.Point(698, 101)
        Me.sMtFBackColor3.Name = "sMtFBackColor3"
        Me.sMtFBackColor3.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor3.TabIndex = 1780
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor3, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del Trasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor3.UseVisualStyleBackColor = False
        '
        'sMtFBackColor4
        '
        Me.sMtFBackColor4.AllowDrop = True
        Me.sMtFBackColor4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor4.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor4.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor4.Image = My.Resources.Resources.palette
        Me.sMtFBackColor4.Location = New System.Drawing.Point(698, 133)
        Me.sMtFBackColor4.Name = "sMtFBackColor4"
        Me.sMtFBackColor4.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor4.TabIndex = 1781
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor4, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del Trasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor4.UseVisualStyleBackColor = False
        '
        'Label615
        '
        Me.Label615.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label615.AutoSize = True
        Me.Label615.BackColor = System.Drawing.Color.Transparent
        Me.Label615.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label615.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label615.Location = New System.Drawing.Point(675, 3)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(62, 26)
        Me.Label615.TabIndex = 1779
        Me.Label615.Text = "Background" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        '
        'Label603
        '
        Me.Label603.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label603.AutoSize = True
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label603.Location = New System.Drawing.Point(213, 3)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(29, 26)
        Me.Label603.TabIndex = 1780
        Me.Label603.Text = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text"
        '
        'MtSave1
        '
        Me.MtSave1.AllowDrop = True
        Me.MtSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave1.BackColor = System.Drawing.Color.Transparent
        Me.MtSave1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave1.FlatAppearance.BorderSize = 0
        Me.MtSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave1.Image = My.Resources.Resources.drive_disk
        Me.MtSave1.Location = New System.Drawing.Point(220, 39)
        Me.MtSave1.Name = "MtSave1"
        Me.MtSave1.Size = New System.Drawing.Size(16, 16)
        Me.MtSave1.TabIndex = 1779
        Me.ToolTip2.SetToolTip(Me.MtSave1, "Guardar Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtSave1.UseVisualStyleBackColor = False
        '
        'MtSave2
        '
        Me.MtSave2.AllowDrop = True
        Me.MtSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave2.BackColor = System.Drawing.Color.Transparent
        Me.MtSave2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave2.FlatAppearance.BorderSize = 0
        Me.MtSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave2.Image = My.Resources.Resources.drive_disk
        Me.MtSave2.Location = New System.Drawing.Point(220, 70)
        Me.MtSave2.Name = "MtSave2"
        Me.MtSave2.Size = New System.Drawing.Size(16, 16)
        Me.MtSave2.TabIndex = 1779
        Me.ToolTip2.SetToolTip(Me.MtSave2, "Guardar Texto.")
        Me.MtSave2.UseVisualStyleBackColor = False
        '
        'MtSave3
        '
        Me.MtSave3.AllowDrop = True
        Me.MtSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave3.BackColor = System.Drawing.Color.Transparent
        Me.MtSave3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave3.FlatAppearance.BorderSize = 0
        Me.MtSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave3.Image = My.Resources.Resources.drive_disk
        Me.MtSave3.Location = New System.Drawing.Point(220, 101)
        Me.MtSave3.Name = "MtSave3"
        Me.MtSave3.Size = New System.Drawing.Size(16, 16)
        Me.MtSave3.TabIndex = 1780
        Me.ToolTip2.SetToolTip(Me.MtSave3, "Guardar Texto.")
        Me.MtSave3.UseVisualStyleBackColor = False
        '
        'MtSave4
        '
        Me.MtSave4.AllowDrop = True
        Me.MtSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave4.BackColor = System.Drawing.Color.Transparent
        Me.MtSave4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave4.FlatAppearance.BorderSize = 0
        Me.MtSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave4.Image = My.Resources.Resources.drive_disk
        Me.MtSave4.Location = New System.Drawing.Point(220, 133)
        Me.MtSave4.Name = "MtSave4"
        Me.MtSave4.Size = New System.Drawing.Size(16, 16)
        Me.MtSave4.TabIndex = 1781
        Me.ToolTip2.SetToolTip(Me.MtSave4, "Guardar Texto.")
        Me.MtSave4.UseVisualStyleBackColor = False
        '
        'Label601
        '
        Me.Label601.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label601.AutoSize = True
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label601.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.ForeColor = System.Drawing.Color.White
        Me.Label601.Location = New System.Drawing.Point(266, 3)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(30, 26)
        Me.Label601.TabIndex = 1657
        Me.Label601.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text"
        '
        'MtVlabelChk1
        '
        Me.MtVlabelChk1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk1.AutoSize = True
        Me.MtVlabelChk1.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk1.FlatAppearance.BorderSize = 0
        Me.MtVlabelChk1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk1.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk1.Location = New System.Drawing.Point(275, 41)
        Me.MtVlabelChk1.Name = "MtVlabelChk1"
        Me.MtVlabelChk1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MtVlabelChk1.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk1.TabIndex = 1708
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk1, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla.")
        Me.MtVlabelChk1.UseVisualStyleBackColor = False
        '
        'MtVlabelChk2
        '
        Me.MtVlabelChk2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk2.AutoSize = True
        Me.MtVlabelChk2.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk2.FlatAppearance.BorderSize = 0
        Me.MtVlabelChk2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk2.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk2.Location = New System.Drawing.Point(275, 72)
        Me.MtVlabelChk2.Name = "MtVlabelChk2"
        Me.MtVlabelChk2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MtVlabelChk2.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk2.TabIndex = 1709
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk2, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk2.UseVisualStyleBackColor = False
        '
        'MtVlabelChk3
        '
        Me.MtVlabelChk3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk3.AutoSize = True
        Me.MtVlabelChk3.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk3.FlatAppearance.BorderSize = 0
        Me.MtVlabelChk3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk3.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk3.Location = New System.Drawing.Point(275, 103)
        Me.MtVlabelChk3.Name = "MtVlabelChk3"
        Me.MtVlabelChk3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MtVlabelChk3.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk3.TabIndex = 1710
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk3, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk3.UseVisualStyleBackColor = False
        '
        'MtVlabelChk4
        '
        Me.MtVlabelChk4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk4.AutoSize = True
        Me.MtVlabelChk4.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk4.FlatAppearance.BorderSize = 0
        Me.MtVlabelChk4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk4.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk4.Location = New System.Drawing.Point(275, 136)
        Me.MtVlabelChk4.Name = "MtVlabelChk4"
        Me.MtVlabelChk4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MtVlabelChk4.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk4.TabIndex = 1711
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk4, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk4.UseVisualStyleBackColor = False
        '
        'Label588
        '
        Me.Label588.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label588.AutoSize = True
        Me.Label588.BackColor = System.Drawing.Color.Transparent
        Me.Label588.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label588.Location = New System.Drawing.Point(318, 9)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(38, 13)
        Me.Label588.TabIndex = 1772
        Me.Label588.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label587
        '
        Me.Label587.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label587.AutoSize = True
        Me.Label587.BackColor = System.Drawing.Color.Black
        Me.Label587.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label587.Location = New System.Drawing.Point(86, 9)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(82, 13)
        Me.Label587.TabIndex = 1662
        Me.Label587.Text = "Text Description"
        '
        'Label597
        '
        Me.Label597.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label597.AutoSize = True
        Me.Label597.BackColor = System.Drawing.Color.Black
        Me.Label597.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label597.Location = New System.Drawing.Point(18, 135)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(17, 13)
        Me.Label597.TabIndex = 1664
        Me.Label597.Text = "IV"
        '
        'sMtFontSize4
        '
        Me.sMtFontSize4.AllowDrop = True
        Me.sMtFontSize4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize4.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize4.FlatAppearance.BorderSize = 0
        Me.sMtFontSize4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize4.Image = My.Resources.Resources.font
        Me.sMtFontSize4.Location = New System.Drawing.Point(786, 133)
        Me.sMtFontSize4.Name = "sMtFontSize4"
        Me.sMtFontSize4.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize4.TabIndex = 1771
        Me.ToolTip2.SetToolTip(Me.sMtFontSize4, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontSize4.UseVisualStyleBackColor = False
        '
        'Label596
        '
        Me.Label596.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label596.AutoSize = True
        Me.Label596.BackColor = System.Drawing.Color.Black
        Me.Label596.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label596.Location = New System.Drawing.Point(19, 102)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(16, 13)
        Me.Label596.TabIndex = 1663
        Me.Label596.Text = "III"
        '
        'sMtFontSize3
        '
        Me.sMtFontSize3.AllowDrop = True
        Me.sMtFontSize3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize3.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize3.FlatAppearance.BorderSize = 0
        Me.sMtFontSize3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize3.Image = My.Resources.Resources.font
        Me.sMtFontSize3.Location = New System.Drawing.Point(786, 101)
        Me.sMtFontSize3.Name = "sMtFontSize3"
        Me.sMtFontSize3.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize3.TabIndex = 1772
        Me.ToolTip2.SetToolTip(Me.sMtFontSize3, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontSize3.UseVisualStyleBackColor = False
        '
        'Label595
        '
        Me.Label595.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label595.AutoSize = True
        Me.Label595.BackColor = System.Drawing.Color.Black
        Me.Label595.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label595.Location = New System.Drawing.Point(20, 71)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(13, 13)
        Me.Label595.TabIndex = 1662
        Me.Label595.Text = "II"
        '
        'sMtFontSize2
        '
        Me.sMtFontSize2.AllowDrop = True
        Me.sMtFontSize2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize2.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize2.FlatAppearance.BorderSize = 0
        Me.sMtFontSize2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize2.Image = My.Resources.Resources.font
        Me.sMtFontSize2.Location = New System.Drawing.Point(786, 70)
        Me.sMtFontSize2.Name = "sMtFontSize2"
        Me.sMtFontSize2.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize2.TabIndex = 1773
        Me.ToolTip2.SetToolTip(Me.sMtFontSize2, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontSize2.UseVisualStyleBackColor = False
        '
        'Label594
        '
        Me.Label594.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label594.AutoSize = True
        Me.Label594.BackColor = System.Drawing.Color.Black
        Me.Label594.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label594.Location = New System.Drawing.Point(22, 40)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(10, 13)
        Me.Label594.TabIndex = 1661
        Me.Label594.Text = "I"
        '
        'sMtFontSize1
        '
        Me.sMtFontSize1.AllowDrop = True
        Me.sMtFontSize1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize1.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize1.FlatAppearance.BorderSize = 0
        Me.sMtFontSize1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize1.Image = My.Resources.Resources.font
        Me.sMtFontSize1.Location = New System.Drawing.Point(786, 39)
        Me.sMtFontSize1.Name = "sMtFontSize1"
        Me.sMtFontSize1.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize1.TabIndex = 1774
        Me.ToolTip2.SetToolTip(Me.sMtFontSize1, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontSize1.UseVisualStyleBackColor = False
        '
        'sMtFontColor4
        '
        Me.sMtFontColor4.AllowDrop = True
        Me.sMtFontColor4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor4.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor4.FlatAppearance.BorderSize = 0
        Me.sMtFontColor4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor4.Image = My.Resources.Resources.palette
        Me.sMtFontColor4.Location = New System.Drawing.Point(613, 133)
        Me.sMtFontColor4.Name = "sMtFontColor4"
        Me.sMtFontColor4.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor4.TabIndex = 1776
        Me.ToolTip2.SetToolTip(Me.sMtFontColor4, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor4.UseVisualStyleBackColor = False
        '
        'sMtFontColor3
        '
        Me.sMtFontColor3.AllowDrop = True
        Me.sMtFontColor3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor3.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor3.FlatAppearance.BorderSize = 0
        Me.sMtFontColor3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor3.Image = My.Resources.Resources.palette
        Me.sMtFontColor3.Location = New System.Drawing.Point(613, 101)
        Me.sMtFontColor3.Name = "sMtFontColor3"
        Me.sMtFontColor3.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor3.TabIndex = 1775
        Me.ToolTip2.SetToolTip(Me.sMtFontColor3, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor3.UseVisualStyleBackColor = False
        '
        'Label592
        '
        Me.Label592.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label592.AutoSize = True
        Me.Label592.BackColor = System.Drawing.Color.Transparent
        Me.Label592.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label592.ForeColor = System.Drawing.Color.White
        Me.Label592.Location = New System.Drawing.Point(378, 3)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(58, 26)
        Me.Label592.TabIndex = 1771
        Me.Label592.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movement"
        '
        'BouncingT4
        '
        Me.BouncingT4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT4.AutoSize = True
        Me.BouncingT4.BackColor = System.Drawing.Color.Black
        Me.BouncingT4.FlatAppearance.BorderSize = 0
        Me.BouncingT4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT4.ForeColor = System.Drawing.Color.White
        Me.BouncingT4.Location = New System.Drawing.Point(401, 136)
        Me.BouncingT4.Name = "BouncingT4"
        Me.BouncingT4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BouncingT4.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT4.TabIndex = 1704
        Me.ToolTip2.SetToolTip(Me.BouncingT4, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT4.UseVisualStyleBackColor = False
        '
        'BouncingT3
        '
        Me.BouncingT3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT3.AutoSize = True
        Me.BouncingT3.BackColor = System.Drawing.Color.Black
        Me.BouncingT3.FlatAppearance.BorderSize = 0
        Me.BouncingT3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT3.ForeColor = System.Drawing.Color.White
        Me.BouncingT3.Location = New System.Drawing.Point(401, 103)
        Me.BouncingT3.Name = "BouncingT3"
        Me.BouncingT3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BouncingT3.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT3.TabIndex = 1705
        Me.ToolTip2.SetToolTip(Me.BouncingT3, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT3.UseVisualStyleBackColor = False
        '
        'BouncingT2
        '
        Me.BouncingT2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT2.AutoSize = True
        Me.BouncingT2.BackColor = System.Drawing.Color.Black
        Me.BouncingT2.FlatAppearance.BorderSize = 0
        Me.BouncingT2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT2.ForeColor = System.Drawing.Color.White
        Me.BouncingT2.Location = New System.Drawing.Point(401, 72)
        Me.BouncingT2.Name = "BouncingT2"
        Me.BouncingT2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BouncingT2.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT2.TabIndex = 1706
        Me.ToolTip2.SetToolTip(Me.BouncingT2, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT2.UseVisualStyleBackColor = False
        '
        'sMtFontColor2
        '
        Me.sMtFontColor2.AllowDrop = True
        Me.sMtFontColor2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor2.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor2.FlatAppearance.BorderSize = 0
        Me.sMtFontColor2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor2.Image = My.Resources.Resources.palette
        Me.sMtFontColor2.Location = New System.Drawing.Point(613, 70)
        Me.sMtFontColor2.Name = "sMtFontColor2"
        Me.sMtFontColor2.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor2.TabIndex = 1770
        Me.ToolTip2.SetToolTip(Me.sMtFontColor2, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor2.UseVisualStyleBackColor = False
        '
        'BouncingT1
        '
        Me.BouncingT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT1.AutoSize = True
        Me.BouncingT1.BackColor = System.Drawing.Color.Black
        Me.BouncingT1.FlatAppearance.BorderSize = 0
        Me.BouncingT1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT1.ForeColor = System.Drawing.Color.White
        Me.BouncingT1.Location = New System.Drawing.Point(401, 41)
        Me.BouncingT1.Name = "BouncingT1"
        Me.BouncingT1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BouncingT1.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT1.TabIndex = 1707
        Me.ToolTip2.SetToolTip(Me.BouncingT1, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT1.UseVisualStyleBackColor = False
        '
        'mTextInput1
        '
        Me.mTextInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput1.BackColor = System.Drawing.Color.White
        Me.mTextInput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput1.ForeColor = System.Drawing.Color.Black
        Me.mTextInput1.Location = New System.Drawing.Point(70, 36)
        Me.mTextInput1.Name = "mTextInput1"
        Me.mTextInput1.Size = New System.Drawing.Size(115, 21)
        Me.mTextInput1.TabIndex = 1662
        Me.mTextInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput1, "Entrar texto aquí.")
        '
        'mTextInput3
        '
        Me.mTextInput3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput3.BackColor = System.Drawing.Color.White
        Me.mTextInput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput3.ForeColor = System.Drawing.Color.Black
        Me.mTextInput3.Location = New System.Drawing.Point(70, 98)
        Me.mTextInput3.Name = "mTextInput3"
        Me.mTextInput3.Size = New System.Drawing.Size(115, 21)
        Me.mTextInput3.TabIndex = 1666
        Me.mTextInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput3, "Entrar texto aquí.")
        '
        'mTextTime1
        '
        Me.mTextTime1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime1.Location = New System.Drawing.Point(316, 37)
        Me.mTextTime1.MaxLength = 6
        Me.mTextTime1.Name = "mTextTime1"
        Me.mTextTime1.Size = New System.Drawing.Size(42, 20)
        Me.mTextTime1.TabIndex = 1668
        Me.mTextTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime1, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia.")
        '
        'mTextTime2
        '
        Me.mTextTime2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime2.Location = New System.Drawing.Point(316, 68)
        Me.mTextTime2.MaxLength = 6
        Me.mTextTime2.Name = "mTextTime2"
        Me.mTextTime2.Size = New System.Drawing.Size(42, 20)
        Me.mTextTime2.TabIndex = 1669
        Me.mTextTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime2, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mTextTime3
        '
        Me.mTextTime3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime3.Location = New System.Drawing.Point(316, 99)
        Me.mTextTime3.MaxLength = 6
        Me.mTextTime3.Name = "mTextTime3"
        Me.mTextTime3.Size = New System.Drawing.Size(42, 20)
        Me.mTextTime3.TabIndex = 1670
        Me.mTextTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime3, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mTextTime4
        '
        Me.mTextTime4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime4.Location = New System.Drawing.Point(316, 131)
        Me.mTextTime4.MaxLength = 6
        Me.mTextTime4.Name = "mTextTime4"
        Me.mTextTime4.Size = New System.Drawing.Size(42, 20)
        Me.mTextTime4.TabIndex = 1671
        Me.mTextTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime4, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label591
        '
        Me.Label591.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label591.AutoSize = True
        Me.Label591.BackColor = System.Drawing.Color.Transparent
        Me.Label591.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label591.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label591.Location = New System.Drawing.Point(605, 3)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(32, 26)
        Me.Label591.TabIndex = 1657
        Me.Label591.Text = "Font" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        '
        'Label593
        '
        Me.Label593.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label593.AutoSize = True
        Me.Label593.BackColor = System.Drawing.Color.Transparent
        Me.Label593.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label593.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label593.Location = New System.Drawing.Point(780, 3)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(28, 26)
        Me.Label593.TabIndex = 1772
        Me.Label593.Text = "Font" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size"
        '
        'Label605
        '
        Me.Label605.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label605.AutoSize = True
        Me.Label605.BackColor = System.Drawing.Color.Black
        Me.Label605.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label605.Location = New System.Drawing.Point(14, 9)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(26, 13)
        Me.Label605.TabIndex = 1784
        Me.Label605.Text = "Text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'mTextInput2
        '
        Me.mTextInput2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput2.BackColor = System.Drawing.Color.White
        Me.mTextInput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput2.ForeColor = System.Drawing.Color.Black
        Me.mTextInput2.Location = New System.Drawing.Point(70, 67)
        Me.mTextInput2.Name = "mTextInput2"
        Me.mTextInput2.Size = New System.Drawing.Size(115, 21)
        Me.mTextInput2.TabIndex = 1663
        Me.mTextInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput2, "Entrar texto aquí.")
        '
        'mTextInput4
        '
        Me.mTextInput4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput4.BackColor = System.Drawing.Color.White
        Me.mTextInput4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput4.ForeColor = System.Drawing.Color.Black
        Me.mTextInput4.Location = New System.Drawing.Point(70, 131)
        Me.mTextInput4.Name = "mTextInput4"
        Me.mTextInput4.Size = New System.Drawing.Size(115, 21)
        Me.mTextInput4.TabIndex = 1667
        Me.mTextInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput4, "Entrar texto aquí.")
        '
        'sMtFontColor1
        '
        Me.sMtFontColor1.AllowDrop = True
        Me.sMtFontColor1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor1.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor1.FlatAppearance.BorderSize = 0
        Me.sMtFontColor1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor1.Image = My.Resources.Resources.palette
        Me.sMtFontColor1.Location = New System.Drawing.Point(613, 39)
        Me.sMtFontColor1.Name = "sMtFontColor1"
        Me.sMtFontColor1.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor1.TabIndex = 1777
        Me.ToolTip2.SetToolTip(Me.sMtFontColor1, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor1.UseVisualStyleBackColor = False
        '
        'ActionCode1
        '
        Me.ActionCode1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode1.BackColor = System.Drawing.Color.White
        Me.ActionCode1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode1.ForeColor = System.Drawing.Color.Black
        Me.ActionCode1.Location = New System.Drawing.Point(466, 37)
        Me.ActionCode1.Name = "ActionCode1"
        Me.ActionCode1.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode1.TabIndex = 1672
        Me.ActionCode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode1, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose the Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a Programar en el Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'gotoAmnu1a
        '
        Me.gotoAmnu1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu1a.FlatAppearance.BorderSize = 0
        Me.gotoAmnu1a.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu1a.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu1a.Location = New System.Drawing.Point(533, 70)
        Me.gotoAmnu1a.Name = "gotoAmnu1a"
        Me.gotoAmnu1a.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu1a.TabIndex = 1872
        Me.gotoAmnu1a.Text = "Button11"
        Me.ToolTip2.SetToolTip(Me.gotoAmnu1a, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Menú de Acciones.")
        Me.gotoAmnu1a.UseVisualStyleBackColor = True
        '
        'gotoAmnu1b
        '
        Me.gotoAmnu1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu1b.FlatAppearance.BorderSize = 0
        Me.gotoAmnu1b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu1b.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu1b.Location = New System.Drawing.Point(533, 101)
        Me.gotoAmnu1b.Name = "gotoAmnu1b"
        Me.gotoAmnu1b.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu1b.TabIndex = 1873
        Me.gotoAmnu1b.Text = "Button13"
        Me.ToolTip2.SetToolTip(Me.gotoAmnu1b, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Menú de Acciones.")
        Me.gotoAmnu1b.UseVisualStyleBackColor = True
        '
        'gotoAmnu1c
        '
        Me.gotoAmnu1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu1c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu1c.FlatAppearance.BorderSize = 0
        Me.gotoAmnu1c.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu1c.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu1c.Location = New System.Drawing.Point(533, 133)
        Me.gotoAmnu1c.Name = "gotoAmnu1c"
        Me.gotoAmnu1c.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu1c.TabIndex = 1874
        Me.gotoAmnu1c.Text = "Button14"
        Me.ToolTip2.SetToolTip(Me.gotoAmnu1c, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Menú de Acciones.")
        Me.gotoAmnu1c.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.Black
        Me.TabPage22.Controls.Add(Me.TableLayoutPanel15)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(845, 163)
        Me.TabPage22.TabIndex = 5
        Me.TabPage22.Text = "Moving Text II"
        Me.ToolTip1.SetToolTip(Me.TabPage22, "Texto en Movimiento II.")
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 11
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.52755!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.347246!))
        Me.TableLayoutPanel15.Controls.Add(Me.MtSave5, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.MtSave6, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.MtSave7, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.MtSave8, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label723, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.ActionCode8, 9, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label641, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label642, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label643, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.ActionCode7, 9, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.ActionCode6, 9, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.gotoAmnu2, 10, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label637, 7, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFBackColor8, 4, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontColor8, 3, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.ActionCode5, 9, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label636, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label635, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label632, 6, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label627, 5, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label626, 4, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label624, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label634, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontSize7, 5, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFBackColor7, 4, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontColor7, 3, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontSize6, 5, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFBackColor6, 4, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontColor6, 3, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextTime8, 6, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label633, 9, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontSize5, 5, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontColor5, 3, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFBackColor5, 4, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextInput5, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextInput6, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextInput7, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextInput8, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label629, 10, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextTime5, 6, 1)
    End Sub

End Class
