Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart44()
        Me.PNameSTbGColor2.Location = New System.Drawing.Point(704, 46)
        Me.PNameSTbGColor2.Name = "PNameSTbGColor2"
        Me.PNameSTbGColor2.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor2.TabIndex = 1758
        Me.PNameSTbGColor2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor2, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.White
        Me.Label705.Location = New System.Drawing.Point(633, 46)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(53, 13)
        Me.Label705.TabIndex = 1757
        Me.Label705.Text = "Text Color"
        '
        'PNameSTColor2
        '
        Me.PNameSTColor2.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor2.Image = My.Resources.Resources.palette
        Me.PNameSTColor2.Location = New System.Drawing.Point(613, 46)
        Me.PNameSTColor2.Name = "PNameSTColor2"
        Me.PNameSTColor2.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor2.TabIndex = 1756
        Me.PNameSTColor2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor2, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.White
        Me.Label706.Location = New System.Drawing.Point(518, 46)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(75, 13)
        Me.Label706.TabIndex = 1755
        Me.Label706.Text = "Text Font / Size"
        '
        'PNameSfnt2
        '
        Me.PNameSfnt2.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt2.Image = My.Resources.Resources.font
        Me.PNameSfnt2.Location = New System.Drawing.Point(498, 46)
        Me.PNameSfnt2.Name = "PNameSfnt2"
        Me.PNameSfnt2.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt2.TabIndex = 1754
        Me.PNameSfnt2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt2, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk2
        '
        Me.AssignNameChk2.AutoSize = True
        Me.AssignNameChk2.FlatAppearance.BorderSize = 0
        Me.AssignNameChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk2.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk2.Location = New System.Drawing.Point(246, 44)
        Me.AssignNameChk2.Name = "AssignNameChk2"
        Me.AssignNameChk2.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk2.TabIndex = 1753
        Me.AssignNameChk2.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk2, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente " & _
                "en el Collage.")
        Me.AssignNameChk2.UseVisualStyleBackColor = True
        '
        'AssignName1
        '
        Me.AssignName1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName1.Location = New System.Drawing.Point(133, 21)
        Me.AssignName1.Name = "AssignName1"
        Me.AssignName1.Size = New System.Drawing.Size(101, 18)
        Me.AssignName1.TabIndex = 1752
        Me.ToolTip2.SetToolTip(Me.AssignName1, "Entrar el nombre de la selección aquí.")
        Me.AssignName1.Visible = False
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.White
        Me.Label398.Location = New System.Drawing.Point(725, 25)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(110, 13)
        Me.Label398.TabIndex = 1751
        Me.Label398.Text = "Text Background Color"
        '
        'PNameSTbGColor1
        '
        Me.PNameSTbGColor1.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor1.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor1.Location = New System.Drawing.Point(704, 24)
        Me.PNameSTbGColor1.Name = "PNameSTbGColor1"
        Me.PNameSTbGColor1.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor1.TabIndex = 1750
        Me.PNameSTbGColor1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor1, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.White
        Me.Label390.Location = New System.Drawing.Point(633, 25)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(53, 13)
        Me.Label390.TabIndex = 1749
        Me.Label390.Text = "Text Color"
        '
        'PNameSTColor1
        '
        Me.PNameSTColor1.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor1.Image = My.Resources.Resources.palette
        Me.PNameSTColor1.Location = New System.Drawing.Point(613, 24)
        Me.PNameSTColor1.Name = "PNameSTColor1"
        Me.PNameSTColor1.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor1.TabIndex = 1748
        Me.PNameSTColor1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor1, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(518, 25)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(75, 13)
        Me.Label217.TabIndex = 1747
        Me.Label217.Text = "Text Font / Size"
        '
        'PNameSfnt1
        '
        Me.PNameSfnt1.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt1.Image = My.Resources.Resources.font
        Me.PNameSfnt1.Location = New System.Drawing.Point(498, 24)
        Me.PNameSfnt1.Name = "PNameSfnt1"
        Me.PNameSfnt1.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt1.TabIndex = 1540
        Me.PNameSfnt1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt1, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk1
        '
        Me.AssignNameChk1.AutoSize = True
        Me.AssignNameChk1.FlatAppearance.BorderSize = 0
        Me.AssignNameChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk1.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk1.Location = New System.Drawing.Point(246, 22)
        Me.AssignNameChk1.Name = "AssignNameChk1"
        Me.AssignNameChk1.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk1.TabIndex = 1539
        Me.AssignNameChk1.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk1, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente " & _
                "en el Collage.")
        Me.AssignNameChk1.UseVisualStyleBackColor = True
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(6, 70)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(16, 13)
        Me.Label298.TabIndex = 1515
        Me.Label298.Text = "C:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelA
        '
        Me.LabelA.AutoSize = True
        Me.LabelA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.ForeColor = System.Drawing.Color.White
        Me.LabelA.Location = New System.Drawing.Point(6, 24)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(16, 13)
        Me.LabelA.TabIndex = 1121
        Me.LabelA.Text = "A:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(6, 47)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(16, 13)
        Me.Label297.TabIndex = 1502
        Me.Label297.Text = "B:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.White
        Me.Label299.Location = New System.Drawing.Point(6, 93)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(17, 13)
        Me.Label299.TabIndex = 1516
        Me.Label299.Text = "D:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.White
        Me.Label300.Location = New System.Drawing.Point(6, 115)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(15, 13)
        Me.Label300.TabIndex = 1517
        Me.Label300.Text = "E:"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.White
        Me.Label301.Location = New System.Drawing.Point(6, 138)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(15, 13)
        Me.Label301.TabIndex = 1518
        Me.Label301.Text = "F:"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.White
        Me.Label302.Location = New System.Drawing.Point(6, 161)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(17, 13)
        Me.Label302.TabIndex = 1519
        Me.Label302.Text = "G:"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.White
        Me.Label303.Location = New System.Drawing.Point(6, 185)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(17, 13)
        Me.Label303.TabIndex = 1520
        Me.Label303.Text = "H:"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.White
        Me.Label305.Location = New System.Drawing.Point(6, 207)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(13, 13)
        Me.Label305.TabIndex = 1521
        Me.Label305.Text = "I:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.White
        Me.Label306.Location = New System.Drawing.Point(6, 230)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(14, 13)
        Me.Label306.TabIndex = 1522
        Me.Label306.Text = "J:"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.White
        Me.Label307.Location = New System.Drawing.Point(6, 254)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(16, 13)
        Me.Label307.TabIndex = 1523
        Me.Label307.Text = "K:"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.White
        Me.Label308.Location = New System.Drawing.Point(6, 276)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(15, 13)
        Me.Label308.TabIndex = 1524
        Me.Label308.Text = "L:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.White
        Me.Label309.Location = New System.Drawing.Point(5, 299)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(19, 13)
        Me.Label309.TabIndex = 1525
        Me.Label309.Text = "M:"
        '
        'listboxbtnG
        '
        Me.listboxbtnG.AllowDrop = True
        Me.listboxbtnG.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnG.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnG.Location = New System.Drawing.Point(24, 162)
        Me.listboxbtnG.Name = "listboxbtnG"
        Me.listboxbtnG.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnG.TabIndex = 1165
        Me.ToolTip2.SetToolTip(Me.listboxbtnG, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnG.UseVisualStyleBackColor = False
        '
        'listboxbtnH
        '
        Me.listboxbtnH.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnH.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnH.Location = New System.Drawing.Point(24, 185)
        Me.listboxbtnH.Name = "listboxbtnH"
        Me.listboxbtnH.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnH.TabIndex = 1167
        Me.ToolTip2.SetToolTip(Me.listboxbtnH, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnH.UseVisualStyleBackColor = False
        '
        'listboxbtnI
        '
        Me.listboxbtnI.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnI.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnI.Location = New System.Drawing.Point(24, 208)
        Me.listboxbtnI.Name = "listboxbtnI"
        Me.listboxbtnI.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnI.TabIndex = 1169
        Me.ToolTip2.SetToolTip(Me.listboxbtnI, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnI.UseVisualStyleBackColor = False
        '
        'listboxbtnJ
        '
        Me.listboxbtnJ.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnJ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnJ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnJ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnJ.Location = New System.Drawing.Point(24, 231)
        Me.listboxbtnJ.Name = "listboxbtnJ"
        Me.listboxbtnJ.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnJ.TabIndex = 1171
        Me.ToolTip2.SetToolTip(Me.listboxbtnJ, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnJ.UseVisualStyleBackColor = False
        '
        'listboxbtnK
        '
        Me.listboxbtnK.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnK.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnK.Location = New System.Drawing.Point(24, 254)
        Me.listboxbtnK.Name = "listboxbtnK"
        Me.listboxbtnK.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnK.TabIndex = 1173
        Me.ToolTip2.SetToolTip(Me.listboxbtnK, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnK.UseVisualStyleBackColor = False
        '
        'listboxbtnL
        '
        Me.listboxbtnL.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnL.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnL.Location = New System.Drawing.Point(24, 277)
        Me.listboxbtnL.Name = "listboxbtnL"
        Me.listboxbtnL.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnL.TabIndex = 1175
        Me.ToolTip2.SetToolTip(Me.listboxbtnL, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnL.UseVisualStyleBackColor = False
        '
        'listboxbtnM
        '
        Me.listboxbtnM.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnM.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnM.Location = New System.Drawing.Point(24, 300)
        Me.listboxbtnM.Name = "listboxbtnM"
        Me.listboxbtnM.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnM.TabIndex = 1177
        Me.ToolTip2.SetToolTip(Me.listboxbtnM, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnM.UseVisualStyleBackColor = False
        '
        'SoundsResetAM
        '
        Me.SoundsResetAM.BackColor = System.Drawing.Color.Red
        Me.SoundsResetAM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetAM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetAM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetAM.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetAM.Location = New System.Drawing.Point(24, 340)
        Me.SoundsResetAM.Name = "SoundsResetAM"
        Me.SoundsResetAM.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetAM.TabIndex = 1357
        Me.ToolTip2.SetToolTip(Me.SoundsResetAM, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selecciones guard" & _
                "adas.")
        Me.SoundsResetAM.UseVisualStyleBackColor = False
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Black
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label304.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.White
        Me.Label304.Location = New System.Drawing.Point(41, 340)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(110, 15)
        Me.Label304.TabIndex = 1358
        Me.Label304.Text = "Reset Column Sounds"
        '
        'listboxbtnA
        '
        Me.listboxbtnA.AllowDrop = True
        Me.listboxbtnA.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnA.Location = New System.Drawing.Point(24, 24)
        Me.listboxbtnA.Name = "listboxbtnA"
        Me.listboxbtnA.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnA.TabIndex = 1490
        Me.ToolTip2.SetToolTip(Me.listboxbtnA, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnA.UseVisualStyleBackColor = False
        '
        'listboxbtnB
        '
        Me.listboxbtnB.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnB.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnB.Location = New System.Drawing.Point(24, 47)
        Me.listboxbtnB.Name = "listboxbtnB"
        Me.listboxbtnB.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnB.TabIndex = 1492
        Me.ToolTip2.SetToolTip(Me.listboxbtnB, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnB.UseVisualStyleBackColor = False
        '
        'listboxbtnC
        '
        Me.listboxbtnC.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnC.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnC.Location = New System.Drawing.Point(24, 70)
        Me.listboxbtnC.Name = "listboxbtnC"
        Me.listboxbtnC.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnC.TabIndex = 1494
        Me.ToolTip2.SetToolTip(Me.listboxbtnC, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnC.UseVisualStyleBackColor = False
        '
        'listboxbtnD
        '
        Me.listboxbtnD.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnD.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnD.Location = New System.Drawing.Point(24, 93)
        Me.listboxbtnD.Name = "listboxbtnD"
        Me.listboxbtnD.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnD.TabIndex = 1496
        Me.ToolTip2.SetToolTip(Me.listboxbtnD, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnD.UseVisualStyleBackColor = False
        '
        'listboxbtnE
        '
        Me.listboxbtnE.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnE.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnE.Location = New System.Drawing.Point(24, 116)
        Me.listboxbtnE.Name = "listboxbtnE"
        Me.listboxbtnE.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnE.TabIndex = 1498
        Me.ToolTip2.SetToolTip(Me.listboxbtnE, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnE.UseVisualStyleBackColor = False
        '
        'listboxbtnF
        '
        Me.listboxbtnF.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnF.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnF.Location = New System.Drawing.Point(24, 139)
        Me.listboxbtnF.Name = "listboxbtnF"
        Me.listboxbtnF.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnF.TabIndex = 1500
        Me.ToolTip2.SetToolTip(Me.listboxbtnF, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnF.UseVisualStyleBackColor = False
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.Black
        Me.TabPage34.Controls.Add(Me.Label1218)
        Me.TabPage34.Controls.Add(Me.AssignAtrib2)
        Me.TabPage34.Controls.Add(Me.ListBoxO)
        Me.TabPage34.Controls.Add(Me.ListBoxN)
        Me.TabPage34.Controls.Add(Me.ListBoxP)
        Me.TabPage34.Controls.Add(Me.ListBoxQ)
        Me.TabPage34.Controls.Add(Me.ListBoxR)
        Me.TabPage34.Controls.Add(Me.ListBoxS)
        Me.TabPage34.Controls.Add(Me.ListBoxT)
        Me.TabPage34.Controls.Add(Me.ListBoxU)
        Me.TabPage34.Controls.Add(Me.ListBoxV)
        Me.TabPage34.Controls.Add(Me.ListBoxW)
        Me.TabPage34.Controls.Add(Me.ListBoxX)
        Me.TabPage34.Controls.Add(Me.ListBoxY)
        Me.TabPage34.Controls.Add(Me.ListBoxZ)
        Me.TabPage34.Controls.Add(Me.Label1165)
        Me.TabPage34.Controls.Add(Me.PName26)
        Me.TabPage34.Controls.Add(Me.Label1166)
        Me.TabPage34.Controls.Add(Me.PName25)
        Me.TabPage34.Controls.Add(Me.Label1167)
        Me.TabPage34.Controls.Add(Me.PName24)
        Me.TabPage34.Controls.Add(Me.Label1168)
        Me.TabPage34.Controls.Add(Me.PName23)
        Me.TabPage34.Controls.Add(Me.AssignName26)
        Me.TabPage34.Controls.Add(Me.Label1169)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor26)
        Me.TabPage34.Controls.Add(Me.Label1170)
        Me.TabPage34.Controls.Add(Me.PNameSTColor26)
        Me.TabPage34.Controls.Add(Me.Label1171)
        Me.TabPage34.Controls.Add(Me.PNameSfnt26)
        Me.TabPage34.Controls.Add(Me.AssignNameChk26)
        Me.TabPage34.Controls.Add(Me.AssignName25)
        Me.TabPage34.Controls.Add(Me.Label1172)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor25)
        Me.TabPage34.Controls.Add(Me.Label1173)
        Me.TabPage34.Controls.Add(Me.PNameSTColor25)
        Me.TabPage34.Controls.Add(Me.Label1174)
        Me.TabPage34.Controls.Add(Me.PNameSfnt25)
        Me.TabPage34.Controls.Add(Me.AssignNameChk25)
        Me.TabPage34.Controls.Add(Me.AssignName24)
        Me.TabPage34.Controls.Add(Me.Label1175)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor24)
        Me.TabPage34.Controls.Add(Me.Label1176)
        Me.TabPage34.Controls.Add(Me.PNameSTColor24)
        Me.TabPage34.Controls.Add(Me.Label1177)
        Me.TabPage34.Controls.Add(Me.PNameSfnt24)
        Me.TabPage34.Controls.Add(Me.AssignNameChk24)
        Me.TabPage34.Controls.Add(Me.AssignName23)
        Me.TabPage34.Controls.Add(Me.Label1178)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor23)
        Me.TabPage34.Controls.Add(Me.Label1179)
        Me.TabPage34.Controls.Add(Me.PNameSTColor23)
        Me.TabPage34.Controls.Add(Me.Label1180)
        Me.TabPage34.Controls.Add(Me.PNameSfnt23)
        Me.TabPage34.Controls.Add(Me.AssignNameChk23)
        Me.TabPage34.Controls.Add(Me.Label1181)
        Me.TabPage34.Controls.Add(Me.PName22)
        Me.TabPage34.Controls.Add(Me.AssignName22)
        Me.TabPage34.Controls.Add(Me.Label1182)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor22)
        Me.TabPage34.Controls.Add(Me.Label1183)
        Me.TabPage34.Controls.Add(Me.PNameSTColor22)
        Me.TabPage34.Controls.Add(Me.Label1184)
        Me.TabPage34.Controls.Add(Me.PNameSfnt22)
        Me.TabPage34.Controls.Add(Me.AssignNameChk22)
        Me.TabPage34.Controls.Add(Me.Label1185)
        Me.TabPage34.Controls.Add(Me.PName21)
        Me.TabPage34.Controls.Add(Me.Label1186)
        Me.TabPage34.Controls.Add(Me.PName20)
        Me.TabPage34.Controls.Add(Me.Label1187)
        Me.TabPage34.Controls.Add(Me.PName19)
        Me.TabPage34.Controls.Add(Me.Label1188)
        Me.TabPage34.Controls.Add(Me.PName18)
        Me.TabPage34.Controls.Add(Me.AssignName21)
        Me.TabPage34.Controls.Add(Me.Label1189)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor21)
        Me.TabPage34.Controls.Add(Me.Label1190)
        Me.TabPage34.Controls.Add(Me.PNameSTColor21)
        Me.TabPage34.Controls.Add(Me.Label1191)
        Me.TabPage34.Controls.Add(Me.PNameSfnt21)
        Me.TabPage34.Controls.Add(Me.AssignNameChk21)
        Me.TabPage34.Controls.Add(Me.AssignName20)
        Me.TabPage34.Controls.Add(Me.Label1192)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor20)
        Me.TabPage34.Controls.Add(Me.Label1193)
        Me.TabPage34.Controls.Add(Me.PNameSTColor20)
        Me.TabPage34.Controls.Add(Me.Label1194)
        Me.TabPage34.Controls.Add(Me.PNameSfnt20)
        Me.TabPage34.Controls.Add(Me.AssignNameChk20)
        Me.TabPage34.Controls.Add(Me.AssignName19)
        Me.TabPage34.Controls.Add(Me.Label1195)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor19)
        Me.TabPage34.Controls.Add(Me.Label1196)
        Me.TabPage34.Controls.Add(Me.PNameSTColor19)
        Me.TabPage34.Controls.Add(Me.Label1197)
        Me.TabPage34.Controls.Add(Me.PNameSfnt19)
        Me.TabPage34.Controls.Add(Me.AssignNameChk19)
        Me.TabPage34.Controls.Add(Me.AssignName18)
        Me.TabPage34.Controls.Add(Me.Label1198)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor18)
        Me.TabPage34.Controls.Add(Me.Label1199)
        Me.TabPage34.Controls.Add(Me.PNameSTColor18)
        Me.TabPage34.Controls.Add(Me.Label1200)
        Me.TabPage34.Controls.Add(Me.PNameSfnt18)
        Me.TabPage34.Controls.Add(Me.AssignNameChk18)
        Me.TabPage34.Controls.Add(Me.Label1201)
        Me.TabPage34.Controls.Add(Me.PName17)
        Me.TabPage34.Controls.Add(Me.Label1202)
        Me.TabPage34.Controls.Add(Me.PName16)
        Me.TabPage34.Controls.Add(Me.Label1203)
        Me.TabPage34.Controls.Add(Me.PName15)
        Me.TabPage34.Controls.Add(Me.Label1204)
        Me.TabPage34.Controls.Add(Me.PName14)
        Me.TabPage34.Controls.Add(Me.AssignName17)
        Me.TabPage34.Controls.Add(Me.Label1205)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor17)
        Me.TabPage34.Controls.Add(Me.Label1206)
        Me.TabPage34.Controls.Add(Me.PNameSTColor17)
        Me.TabPage34.Controls.Add(Me.Label1207)
        Me.TabPage34.Controls.Add(Me.PNameSfnt17)
        Me.TabPage34.Controls.Add(Me.AssignNameChk17)
        Me.TabPage34.Controls.Add(Me.AssignName16)
        Me.TabPage34.Controls.Add(Me.Label1208)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor16)
        Me.TabPage34.Controls.Add(Me.Label1209)
        Me.TabPage34.Controls.Add(Me.PNameSTColor16)
        Me.TabPage34.Controls.Add(Me.Label1210)
        Me.TabPage34.Controls.Add(Me.PNameSfnt16)
        Me.TabPage34.Controls.Add(Me.AssignNameChk16)
        Me.TabPage34.Controls.Add(Me.AssignName15)
        Me.TabPage34.Controls.Add(Me.Label1211)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor15)
        Me.TabPage34.Controls.Add(Me.Label1212)
        Me.TabPage34.Controls.Add(Me.PNameSTColor15)
        Me.TabPage34.Controls.Add(Me.Label1213)
        Me.TabPage34.Controls.Add(Me.PNameSfnt15)
        Me.TabPage34.Controls.Add(Me.AssignNameChk15)
        Me.TabPage34.Controls.Add(Me.AssignName14)
        Me.TabPage34.Controls.Add(Me.Label1214)
        Me.TabPage34.Controls.Add(Me.PNameSTbGColor14)
        Me.TabPage34.Controls.Add(Me.Label1215)
        Me.TabPage34.Controls.Add(Me.PNameSTColor14)
        Me.TabPage34.Controls.Add(Me.Label1216)
        Me.TabPage34.Controls.Add(Me.PNameSfnt14)
        Me.TabPage34.Controls.Add(Me.AssignNameChk14)
        Me.TabPage34.Controls.Add(Me.Label313)
        Me.TabPage34.Controls.Add(Me.Label324)
        Me.TabPage34.Controls.Add(Me.Label323)
        Me.TabPage34.Controls.Add(Me.Label322)
        Me.TabPage34.Controls.Add(Me.Label321)
        Me.TabPage34.Controls.Add(Me.Label320)
        Me.TabPage34.Controls.Add(Me.Label319)
        Me.TabPage34.Controls.Add(Me.Label318)
        Me.TabPage34.Controls.Add(Me.Label317)
        Me.TabPage34.Controls.Add(Me.Label316)
        Me.TabPage34.Controls.Add(Me.Label315)
        Me.TabPage34.Controls.Add(Me.Label314)
        Me.TabPage34.Controls.Add(Me.Label312)
        Me.TabPage34.Controls.Add(Me.listboxbtnT)
        Me.TabPage34.Controls.Add(Me.listboxbtnU)
        Me.TabPage34.Controls.Add(Me.listboxbtnV)
        Me.TabPage34.Controls.Add(Me.listboxbtnW)
        Me.TabPage34.Controls.Add(Me.listboxbtnX)
        Me.TabPage34.Controls.Add(Me.listboxbtnY)
        Me.TabPage34.Controls.Add(Me.listboxbtnZ)
        Me.TabPage34.Controls.Add(Me.SoundsResetNZ)
        Me.TabPage34.Controls.Add(Me.Label310)
        Me.TabPage34.Controls.Add(Me.listboxbtnN)
        Me.TabPage34.Controls.Add(Me.listboxbtnO)
        Me.TabPage34.Controls.Add(Me.listboxbtnP)
        Me.TabPage34.Controls.Add(Me.listboxbtnQ)
        Me.TabPage34.Controls.Add(Me.listboxbtnR)
        Me.TabPage34.Controls.Add(Me.listboxbtnS)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(851, 374)
        Me.TabPage34.TabIndex = 1
        Me.TabPage34.Text = "Sounds Bank II"
        Me.ToolTip2.SetToolTip(Me.TabPage34, "Banco de Sonidos II.")
        '
        'Label1218
        '
        Me.Label1218.AutoSize = True
        Me.Label1218.BackColor = System.Drawing.Color.Black
        Me.Label1218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1218.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1218.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1218.ForeColor = System.Drawing.Color.White
        Me.Label1218.Location = New System.Drawing.Point(186, 340)
        Me.Label1218.Name = "Label1218"
        Me.Label1218.Size = New System.Drawing.Size(163, 15)
        Me.Label1218.TabIndex = 2006
        Me.Label1218.Text = "Favorite Selections Save Options."
        '
        'AssignAtrib2
        '
        Me.AssignAtrib2.BackColor = System.Drawing.Color.Black
        Me.AssignAtrib2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AssignAtrib2.Image = My.Resources.Resources.application_side_contract
        Me.AssignAtrib2.Location = New System.Drawing.Point(167, 340)
        Me.AssignAtrib2.Name = "AssignAtrib2"
        Me.AssignAtrib2.Size = New System.Drawing.Size(16, 14)
        Me.AssignAtrib2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AssignAtrib2.TabIndex = 2005
        Me.AssignAtrib2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.AssignAtrib2, "Opciones para guardar selecciones favoritas.")
        '
        'ListBoxO
        '
        Me.ListBoxO.AccessibleDescription = ""
        Me.ListBoxO.AllowDrop = True
        Me.ListBoxO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxO.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxO.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxO.ForeColor = System.Drawing.Color.White
        Me.ListBoxO.FormattingEnabled = True
        Me.ListBoxO.Location = New System.Drawing.Point(44, 46)
        Me.ListBoxO.Name = "ListBoxO"
        Me.ListBoxO.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxO.TabIndex = 1543
        Me.ToolTip2.SetToolTip(Me.ListBoxO, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxN
        '
        Me.ListBoxN.AccessibleDescription = ""
        Me.ListBoxN.AllowDrop = True
        Me.ListBoxN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxN.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxN.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxN.ForeColor = System.Drawing.Color.White
        Me.ListBoxN.FormattingEnabled = True
        Me.ListBoxN.Location = New System.Drawing.Point(44, 23)
        Me.ListBoxN.Name = "ListBoxN"
        Me.ListBoxN.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxN.TabIndex = 1542
        Me.ToolTip2.SetToolTip(Me.ListBoxN, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxP
        '
        Me.ListBoxP.AccessibleDescription = ""
        Me.ListBoxP.AllowDrop = True
        Me.ListBoxP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxP.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxP.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxP.ForeColor = System.Drawing.Color.White
        Me.ListBoxP.FormattingEnabled = True
        Me.ListBoxP.Location = New System.Drawing.Point(44, 69)
        Me.ListBoxP.Name = "ListBoxP"
        Me.ListBoxP.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxP.TabIndex = 1544
        Me.ToolTip2.SetToolTip(Me.ListBoxP, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxQ
        '
        Me.ListBoxQ.AccessibleDescription = ""
        Me.ListBoxQ.AllowDrop = True
        Me.ListBoxQ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxQ.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxQ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxQ.ForeColor = System.Drawing.Color.White
        Me.ListBoxQ.FormattingEnabled = True
        Me.ListBoxQ.Location = New System.Drawing.Point(44, 92)
        Me.ListBoxQ.Name = "ListBoxQ"
        Me.ListBoxQ.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxQ.TabIndex = 1545
        Me.ToolTip2.SetToolTip(Me.ListBoxQ, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxR
        '
        Me.ListBoxR.AccessibleDescription = ""
        Me.ListBoxR.AllowDrop = True
        Me.ListBoxR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxR.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxR.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxR.ForeColor = System.Drawing.Color.White
        Me.ListBoxR.FormattingEnabled = True
        Me.ListBoxR.Location = New System.Drawing.Point(44, 115)
        Me.ListBoxR.Name = "ListBoxR"
        Me.ListBoxR.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxR.TabIndex = 1546
        Me.ToolTip2.SetToolTip(Me.ListBoxR, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxS
        '
        Me.ListBoxS.AccessibleDescription = ""
        Me.ListBoxS.AllowDrop = True
        Me.ListBoxS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxS.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxS.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxS.ForeColor = System.Drawing.Color.White
        Me.ListBoxS.FormattingEnabled = True
        Me.ListBoxS.Location = New System.Drawing.Point(44, 138)
        Me.ListBoxS.Name = "ListBoxS"
        Me.ListBoxS.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxS.TabIndex = 1547
        Me.ToolTip2.SetToolTip(Me.ListBoxS, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxT
        '
        Me.ListBoxT.AccessibleDescription = ""
        Me.ListBoxT.AllowDrop = True
        Me.ListBoxT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxT.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxT.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxT.ForeColor = System.Drawing.Color.White
        Me.ListBoxT.FormattingEnabled = True
        Me.ListBoxT.Location = New System.Drawing.Point(44, 161)
        Me.ListBoxT.Name = "ListBoxT"
        Me.ListBoxT.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxT.TabIndex = 1548
        Me.ToolTip2.SetToolTip(Me.ListBoxT, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxU
        '
        Me.ListBoxU.AccessibleDescription = ""
        Me.ListBoxU.AllowDrop = True
        Me.ListBoxU.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxU.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxU.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxU.ForeColor = System.Drawing.Color.White
        Me.ListBoxU.FormattingEnabled = True
        Me.ListBoxU.Location = New System.Drawing.Point(44, 184)
        Me.ListBoxU.Name = "ListBoxU"
        Me.ListBoxU.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxU.TabIndex = 1549
        Me.ToolTip2.SetToolTip(Me.ListBoxU, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxV
        '
        Me.ListBoxV.AccessibleDescription = ""
        Me.ListBoxV.AllowDrop = True
        Me.ListBoxV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxV.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxV.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxV.ForeColor = System.Drawing.Color.White
        Me.ListBoxV.FormattingEnabled = True
        Me.ListBoxV.Location = New System.Drawing.Point(44, 207)
        Me.ListBoxV.Name = "ListBoxV"
        Me.ListBoxV.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxV.TabIndex = 1550
        Me.ToolTip2.SetToolTip(Me.ListBoxV, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxW
        '
        Me.ListBoxW.AccessibleDescription = ""
        Me.ListBoxW.AllowDrop = True
        Me.ListBoxW.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxW.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxW.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxW.ForeColor = System.Drawing.Color.White
        Me.ListBoxW.FormattingEnabled = True
        Me.ListBoxW.Location = New System.Drawing.Point(44, 230)
        Me.ListBoxW.Name = "ListBoxW"
        Me.ListBoxW.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxW.TabIndex = 1551
        Me.ToolTip2.SetToolTip(Me.ListBoxW, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'ListBoxX
        '
        Me.ListBoxX.AccessibleDescription = ""
        Me.ListBoxX.AllowDrop = True
        Me.ListBoxX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxX.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxX.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
