Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart45()
        Me.ListBoxX.ForeColor = System.Drawing.Color.White
        Me.ListBoxX.FormattingEnabled = True
        Me.ListBoxX.Location = New System.Drawing.Point(44, 253)
        Me.ListBoxX.Name = "ListBoxX"
        Me.ListBoxX.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxX.TabIndex = 1552
        Me.ToolTip2.SetToolTip(Me.ListBoxX, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxY
        Me.ListBoxY.AccessibleDescription = ""
        Me.ListBoxY.AllowDrop = True
        Me.ListBoxY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxY.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxY.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxY.ForeColor = System.Drawing.Color.White
        Me.ListBoxY.FormattingEnabled = True
        Me.ListBoxY.Location = New System.Drawing.Point(44, 276)
        Me.ListBoxY.Name = "ListBoxY"
        Me.ListBoxY.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxY.TabIndex = 1553
        Me.ToolTip2.SetToolTip(Me.ListBoxY, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxZ
        Me.ListBoxZ.AccessibleDescription = ""
        Me.ListBoxZ.AllowDrop = True
        Me.ListBoxZ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxZ.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxZ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxZ.ForeColor = System.Drawing.Color.White
        Me.ListBoxZ.FormattingEnabled = True
        Me.ListBoxZ.Location = New System.Drawing.Point(44, 299)
        Me.ListBoxZ.Name = "ListBoxZ"
        Me.ListBoxZ.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxZ.TabIndex = 1554
        Me.ToolTip2.SetToolTip(Me.ListBoxZ, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'Label1165
        Me.Label1165.AutoSize = True
        Me.Label1165.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1165.ForeColor = System.Drawing.Color.White
        Me.Label1165.Location = New System.Drawing.Point(428, 299)
        Me.Label1165.Name = "Label1165"
        Me.Label1165.Size = New System.Drawing.Size(50, 13)
        Me.Label1165.TabIndex = 2004
        Me.Label1165.Text = "Save Text"
        'PName26
        Me.PName26.BackColor = System.Drawing.Color.Transparent
        Me.PName26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName26.Image = My.Resources.Resources.disk
        Me.PName26.Location = New System.Drawing.Point(406, 299)
        Me.PName26.Name = "PName26"
        Me.PName26.Size = New System.Drawing.Size(16, 14)
        Me.PName26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName26.TabIndex = 2003
        Me.PName26.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName26, "Guardar el texto.")
        'Label1166
        Me.Label1166.AutoSize = True
        Me.Label1166.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1166.ForeColor = System.Drawing.Color.White
        Me.Label1166.Location = New System.Drawing.Point(428, 278)
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Size = New System.Drawing.Size(50, 13)
        Me.Label1166.TabIndex = 2002
        Me.Label1166.Text = "Save Text"
        'PName25
        Me.PName25.BackColor = System.Drawing.Color.Transparent
        Me.PName25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName25.Image = My.Resources.Resources.disk
        Me.PName25.Location = New System.Drawing.Point(406, 277)
        Me.PName25.Name = "PName25"
        Me.PName25.Size = New System.Drawing.Size(16, 14)
        Me.PName25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName25.TabIndex = 2001
        Me.PName25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName25, "Guardar el texto.")
        'Label1167
        Me.Label1167.AutoSize = True
        Me.Label1167.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1167.ForeColor = System.Drawing.Color.White
        Me.Label1167.Location = New System.Drawing.Point(427, 253)
        Me.Label1167.Name = "Label1167"
        Me.Label1167.Size = New System.Drawing.Size(50, 13)
        Me.Label1167.TabIndex = 2000
        Me.Label1167.Text = "Save Text"
        'PName24
        Me.PName24.BackColor = System.Drawing.Color.Transparent
        Me.PName24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName24.Image = My.Resources.Resources.disk
        Me.PName24.Location = New System.Drawing.Point(405, 253)
        Me.PName24.Name = "PName24"
        Me.PName24.Size = New System.Drawing.Size(16, 14)
        Me.PName24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName24.TabIndex = 1999
        Me.PName24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName24, "Guardar el texto.")
        'Label1168
        Me.Label1168.AutoSize = True
        Me.Label1168.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1168.ForeColor = System.Drawing.Color.White
        Me.Label1168.Location = New System.Drawing.Point(427, 232)
        Me.Label1168.Name = "Label1168"
        Me.Label1168.Size = New System.Drawing.Size(50, 13)
        Me.Label1168.TabIndex = 1998
        Me.Label1168.Text = "Save Text"
        'PName23
        Me.PName23.BackColor = System.Drawing.Color.Transparent
        Me.PName23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName23.Image = My.Resources.Resources.disk
        Me.PName23.Location = New System.Drawing.Point(405, 231)
        Me.PName23.Name = "PName23"
        Me.PName23.Size = New System.Drawing.Size(16, 14)
        Me.PName23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName23.TabIndex = 1997
        Me.PName23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName23, "Guardar el texto.")
        'AssignName26
        Me.AssignName26.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName26.Location = New System.Drawing.Point(136, 297)
        Me.AssignName26.Name = "AssignName26"
        Me.AssignName26.Size = New System.Drawing.Size(101, 18)
        Me.AssignName26.TabIndex = 1996
        Me.ToolTip2.SetToolTip(Me.AssignName26, "Entrar el nombre de la selección aquí.")
        Me.AssignName26.Visible = False
        'Label1169
        Me.Label1169.AutoSize = True
        Me.Label1169.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1169.ForeColor = System.Drawing.Color.White
        Me.Label1169.Location = New System.Drawing.Point(728, 299)
        Me.Label1169.Name = "Label1169"
        Me.Label1169.Size = New System.Drawing.Size(110, 13)
        Me.Label1169.TabIndex = 1995
        Me.Label1169.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1169, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor26
        Me.PNameSTbGColor26.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor26.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor26.Location = New System.Drawing.Point(707, 299)
        Me.PNameSTbGColor26.Name = "PNameSTbGColor26"
        Me.PNameSTbGColor26.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor26.TabIndex = 1994
        Me.PNameSTbGColor26.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor26, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1170
        Me.Label1170.AutoSize = True
        Me.Label1170.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1170.ForeColor = System.Drawing.Color.White
        Me.Label1170.Location = New System.Drawing.Point(636, 299)
        Me.Label1170.Name = "Label1170"
        Me.Label1170.Size = New System.Drawing.Size(53, 13)
        Me.Label1170.TabIndex = 1993
        Me.Label1170.Text = "Text Color"
        'PNameSTColor26
        Me.PNameSTColor26.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor26.Image = My.Resources.Resources.palette
        Me.PNameSTColor26.Location = New System.Drawing.Point(616, 299)
        Me.PNameSTColor26.Name = "PNameSTColor26"
        Me.PNameSTColor26.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor26.TabIndex = 1992
        Me.PNameSTColor26.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor26, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1171
        Me.Label1171.AutoSize = True
        Me.Label1171.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1171.ForeColor = System.Drawing.Color.White
        Me.Label1171.Location = New System.Drawing.Point(521, 299)
        Me.Label1171.Name = "Label1171"
        Me.Label1171.Size = New System.Drawing.Size(75, 13)
        Me.Label1171.TabIndex = 1991
        Me.Label1171.Text = "Text Font / Size"
        'PNameSfnt26
        Me.PNameSfnt26.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt26.Image = My.Resources.Resources.font
        Me.PNameSfnt26.Location = New System.Drawing.Point(501, 299)
        Me.PNameSfnt26.Name = "PNameSfnt26"
        Me.PNameSfnt26.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt26.TabIndex = 1990
        Me.PNameSfnt26.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt26, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk26
        Me.AssignNameChk26.AutoSize = True
        Me.AssignNameChk26.FlatAppearance.BorderSize = 0
        Me.AssignNameChk26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk26.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk26.Location = New System.Drawing.Point(249, 297)
        Me.AssignNameChk26.Name = "AssignNameChk26"
        Me.AssignNameChk26.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk26.TabIndex = 1989
        Me.AssignNameChk26.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk26, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk26.UseVisualStyleBackColor = True
        'AssignName25
        Me.AssignName25.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName25.Location = New System.Drawing.Point(136, 274)
        Me.AssignName25.Name = "AssignName25"
        Me.AssignName25.Size = New System.Drawing.Size(101, 18)
        Me.AssignName25.TabIndex = 1988
        Me.ToolTip2.SetToolTip(Me.AssignName25, "Entrar el nombre de la selección aquí.")
        Me.AssignName25.Visible = False
        'Label1172
        Me.Label1172.AutoSize = True
        Me.Label1172.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1172.ForeColor = System.Drawing.Color.White
        Me.Label1172.Location = New System.Drawing.Point(728, 278)
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Size = New System.Drawing.Size(110, 13)
        Me.Label1172.TabIndex = 1987
        Me.Label1172.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1172, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor25
        Me.PNameSTbGColor25.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor25.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor25.Location = New System.Drawing.Point(707, 277)
        Me.PNameSTbGColor25.Name = "PNameSTbGColor25"
        Me.PNameSTbGColor25.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor25.TabIndex = 1986
        Me.PNameSTbGColor25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor25, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1173
        Me.Label1173.AutoSize = True
        Me.Label1173.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1173.ForeColor = System.Drawing.Color.White
        Me.Label1173.Location = New System.Drawing.Point(636, 278)
        Me.Label1173.Name = "Label1173"
        Me.Label1173.Size = New System.Drawing.Size(53, 13)
        Me.Label1173.TabIndex = 1985
        Me.Label1173.Text = "Text Color"
        'PNameSTColor25
        Me.PNameSTColor25.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor25.Image = My.Resources.Resources.palette
        Me.PNameSTColor25.Location = New System.Drawing.Point(616, 277)
        Me.PNameSTColor25.Name = "PNameSTColor25"
        Me.PNameSTColor25.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor25.TabIndex = 1984
        Me.PNameSTColor25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor25, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1174
        Me.Label1174.AutoSize = True
        Me.Label1174.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1174.ForeColor = System.Drawing.Color.White
        Me.Label1174.Location = New System.Drawing.Point(521, 278)
        Me.Label1174.Name = "Label1174"
        Me.Label1174.Size = New System.Drawing.Size(75, 13)
        Me.Label1174.TabIndex = 1983
        Me.Label1174.Text = "Text Font / Size"
        'PNameSfnt25
        Me.PNameSfnt25.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt25.Image = My.Resources.Resources.font
        Me.PNameSfnt25.Location = New System.Drawing.Point(501, 277)
        Me.PNameSfnt25.Name = "PNameSfnt25"
        Me.PNameSfnt25.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt25.TabIndex = 1982
        Me.PNameSfnt25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt25, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk25
        Me.AssignNameChk25.AutoSize = True
        Me.AssignNameChk25.FlatAppearance.BorderSize = 0
        Me.AssignNameChk25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk25.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk25.Location = New System.Drawing.Point(249, 275)
        Me.AssignNameChk25.Name = "AssignNameChk25"
        Me.AssignNameChk25.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk25.TabIndex = 1981
        Me.AssignNameChk25.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk25, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk25.UseVisualStyleBackColor = True
        'AssignName24
        Me.AssignName24.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName24.Location = New System.Drawing.Point(135, 251)
        Me.AssignName24.Name = "AssignName24"
        Me.AssignName24.Size = New System.Drawing.Size(101, 18)
        Me.AssignName24.TabIndex = 1980
        Me.ToolTip2.SetToolTip(Me.AssignName24, "Entrar el nombre de la selección aquí.")
        Me.AssignName24.Visible = False
        'Label1175
        Me.Label1175.AutoSize = True
        Me.Label1175.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1175.ForeColor = System.Drawing.Color.White
        Me.Label1175.Location = New System.Drawing.Point(727, 253)
        Me.Label1175.Name = "Label1175"
        Me.Label1175.Size = New System.Drawing.Size(110, 13)
        Me.Label1175.TabIndex = 1979
        Me.Label1175.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1175, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor24
        Me.PNameSTbGColor24.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor24.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor24.Location = New System.Drawing.Point(706, 253)
        Me.PNameSTbGColor24.Name = "PNameSTbGColor24"
        Me.PNameSTbGColor24.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor24.TabIndex = 1978
        Me.PNameSTbGColor24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor24, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1176
        Me.Label1176.AutoSize = True
        Me.Label1176.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1176.ForeColor = System.Drawing.Color.White
        Me.Label1176.Location = New System.Drawing.Point(635, 253)
        Me.Label1176.Name = "Label1176"
        Me.Label1176.Size = New System.Drawing.Size(53, 13)
        Me.Label1176.TabIndex = 1977
        Me.Label1176.Text = "Text Color"
        'PNameSTColor24
        Me.PNameSTColor24.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor24.Image = My.Resources.Resources.palette
        Me.PNameSTColor24.Location = New System.Drawing.Point(615, 253)
        Me.PNameSTColor24.Name = "PNameSTColor24"
        Me.PNameSTColor24.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor24.TabIndex = 1976
        Me.PNameSTColor24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor24, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1177
        Me.Label1177.AutoSize = True
        Me.Label1177.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1177.ForeColor = System.Drawing.Color.White
        Me.Label1177.Location = New System.Drawing.Point(520, 253)
        Me.Label1177.Name = "Label1177"
        Me.Label1177.Size = New System.Drawing.Size(75, 13)
        Me.Label1177.TabIndex = 1975
        Me.Label1177.Text = "Text Font / Size"
        'PNameSfnt24
        Me.PNameSfnt24.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt24.Image = My.Resources.Resources.font
        Me.PNameSfnt24.Location = New System.Drawing.Point(500, 253)
        Me.PNameSfnt24.Name = "PNameSfnt24"
        Me.PNameSfnt24.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt24.TabIndex = 1974
        Me.PNameSfnt24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt24, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk24
        Me.AssignNameChk24.AutoSize = True
        Me.AssignNameChk24.FlatAppearance.BorderSize = 0
        Me.AssignNameChk24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk24.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk24.Location = New System.Drawing.Point(248, 251)
        Me.AssignNameChk24.Name = "AssignNameChk24"
        Me.AssignNameChk24.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk24.TabIndex = 1973
        Me.AssignNameChk24.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk24, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk24.UseVisualStyleBackColor = True
        'AssignName23
        Me.AssignName23.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName23.Location = New System.Drawing.Point(135, 228)
        Me.AssignName23.Name = "AssignName23"
        Me.AssignName23.Size = New System.Drawing.Size(101, 18)
        Me.AssignName23.TabIndex = 1972
        Me.ToolTip2.SetToolTip(Me.AssignName23, "Entrar el nombre de la selección aquí.")
        Me.AssignName23.Visible = False
        'Label1178
        Me.Label1178.AutoSize = True
        Me.Label1178.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1178.ForeColor = System.Drawing.Color.White
        Me.Label1178.Location = New System.Drawing.Point(727, 232)
        Me.Label1178.Name = "Label1178"
        Me.Label1178.Size = New System.Drawing.Size(110, 13)
        Me.Label1178.TabIndex = 1971
        Me.Label1178.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1178, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor23
        Me.PNameSTbGColor23.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor23.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor23.Location = New System.Drawing.Point(706, 231)
        Me.PNameSTbGColor23.Name = "PNameSTbGColor23"
        Me.PNameSTbGColor23.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor23.TabIndex = 1970
        Me.PNameSTbGColor23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor23, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1179
        Me.Label1179.AutoSize = True
        Me.Label1179.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1179.ForeColor = System.Drawing.Color.White
        Me.Label1179.Location = New System.Drawing.Point(635, 232)
        Me.Label1179.Name = "Label1179"
        Me.Label1179.Size = New System.Drawing.Size(53, 13)
        Me.Label1179.TabIndex = 1969
        Me.Label1179.Text = "Text Color"
        'PNameSTColor23
        Me.PNameSTColor23.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor23.Image = My.Resources.Resources.palette
        Me.PNameSTColor23.Location = New System.Drawing.Point(615, 231)
        Me.PNameSTColor23.Name = "PNameSTColor23"
        Me.PNameSTColor23.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor23.TabIndex = 1968
        Me.PNameSTColor23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor23, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1180
        Me.Label1180.AutoSize = True
        Me.Label1180.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1180.ForeColor = System.Drawing.Color.White
        Me.Label1180.Location = New System.Drawing.Point(520, 232)
        Me.Label1180.Name = "Label1180"
        Me.Label1180.Size = New System.Drawing.Size(75, 13)
        Me.Label1180.TabIndex = 1967
        Me.Label1180.Text = "Text Font / Size"
        'PNameSfnt23
        Me.PNameSfnt23.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt23.Image = My.Resources.Resources.font
        Me.PNameSfnt23.Location = New System.Drawing.Point(500, 231)
        Me.PNameSfnt23.Name = "PNameSfnt23"
        Me.PNameSfnt23.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt23.TabIndex = 1966
        Me.PNameSfnt23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt23, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk23
        Me.AssignNameChk23.AutoSize = True
        Me.AssignNameChk23.FlatAppearance.BorderSize = 0
        Me.AssignNameChk23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk23.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk23.Location = New System.Drawing.Point(248, 229)
        Me.AssignNameChk23.Name = "AssignNameChk23"
        Me.AssignNameChk23.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk23.TabIndex = 1965
        Me.AssignNameChk23.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk23, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk23.UseVisualStyleBackColor = True
        'Label1181
        Me.Label1181.AutoSize = True
        Me.Label1181.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1181.ForeColor = System.Drawing.Color.White
        Me.Label1181.Location = New System.Drawing.Point(427, 207)
        Me.Label1181.Name = "Label1181"
        Me.Label1181.Size = New System.Drawing.Size(50, 13)
        Me.Label1181.TabIndex = 1964
        Me.Label1181.Text = "Save Text"
        'PName22
        Me.PName22.BackColor = System.Drawing.Color.Transparent
        Me.PName22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName22.Image = My.Resources.Resources.disk
        Me.PName22.Location = New System.Drawing.Point(405, 207)
        Me.PName22.Name = "PName22"
        Me.PName22.Size = New System.Drawing.Size(16, 14)
        Me.PName22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName22.TabIndex = 1963
        Me.PName22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName22, "Guardar el texto.")
        'AssignName22
        Me.AssignName22.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName22.Location = New System.Drawing.Point(135, 205)
        Me.AssignName22.Name = "AssignName22"
        Me.AssignName22.Size = New System.Drawing.Size(101, 18)
        Me.AssignName22.TabIndex = 1962
        Me.ToolTip2.SetToolTip(Me.AssignName22, "Entrar el nombre de la selección aquí.")
        Me.AssignName22.Visible = False
        'Label1182
        Me.Label1182.AutoSize = True
        Me.Label1182.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1182.ForeColor = System.Drawing.Color.White
        Me.Label1182.Location = New System.Drawing.Point(727, 207)
        Me.Label1182.Name = "Label1182"
        Me.Label1182.Size = New System.Drawing.Size(110, 13)
        Me.Label1182.TabIndex = 1961
        Me.Label1182.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1182, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor22
        Me.PNameSTbGColor22.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor22.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor22.Location = New System.Drawing.Point(706, 207)
        Me.PNameSTbGColor22.Name = "PNameSTbGColor22"
        Me.PNameSTbGColor22.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor22.TabIndex = 1960
        Me.PNameSTbGColor22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor22, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1183
        Me.Label1183.AutoSize = True
        Me.Label1183.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1183.ForeColor = System.Drawing.Color.White
        Me.Label1183.Location = New System.Drawing.Point(635, 207)
        Me.Label1183.Name = "Label1183"
        Me.Label1183.Size = New System.Drawing.Size(53, 13)
        Me.Label1183.TabIndex = 1959
        Me.Label1183.Text = "Text Color"
        'PNameSTColor22
        Me.PNameSTColor22.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor22.Image = My.Resources.Resources.palette
        Me.PNameSTColor22.Location = New System.Drawing.Point(615, 207)
        Me.PNameSTColor22.Name = "PNameSTColor22"
        Me.PNameSTColor22.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor22.TabIndex = 1958
        Me.PNameSTColor22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor22, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1184
        Me.Label1184.AutoSize = True
        Me.Label1184.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1184.ForeColor = System.Drawing.Color.White
        Me.Label1184.Location = New System.Drawing.Point(520, 207)
        Me.Label1184.Name = "Label1184"
        Me.Label1184.Size = New System.Drawing.Size(75, 13)
        Me.Label1184.TabIndex = 1957
        Me.Label1184.Text = "Text Font / Size"
        'PNameSfnt22
        Me.PNameSfnt22.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt22.Image = My.Resources.Resources.font
        Me.PNameSfnt22.Location = New System.Drawing.Point(500, 207)
        Me.PNameSfnt22.Name = "PNameSfnt22"
        Me.PNameSfnt22.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt22.TabIndex = 1956
        Me.PNameSfnt22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt22, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk22
        Me.AssignNameChk22.AutoSize = True
        Me.AssignNameChk22.FlatAppearance.BorderSize = 0
        Me.AssignNameChk22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk22.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk22.Location = New System.Drawing.Point(248, 205)
        Me.AssignNameChk22.Name = "AssignNameChk22"
        Me.AssignNameChk22.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk22.TabIndex = 1955
        Me.AssignNameChk22.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk22, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk22.UseVisualStyleBackColor = True
        'Label1185
        Me.Label1185.AutoSize = True
        Me.Label1185.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1185.ForeColor = System.Drawing.Color.White
        Me.Label1185.Location = New System.Drawing.Point(427, 184)
        Me.Label1185.Name = "Label1185"
        Me.Label1185.Size = New System.Drawing.Size(50, 13)
        Me.Label1185.TabIndex = 1954
        Me.Label1185.Text = "Save Text"
        'PName21
        Me.PName21.BackColor = System.Drawing.Color.Transparent
        Me.PName21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName21.Image = My.Resources.Resources.disk
        Me.PName21.Location = New System.Drawing.Point(405, 184)
        Me.PName21.Name = "PName21"
        Me.PName21.Size = New System.Drawing.Size(16, 14)
        Me.PName21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName21.TabIndex = 1953
        Me.PName21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName21, "Guardar el texto.")
        'Label1186
        Me.Label1186.AutoSize = True
        Me.Label1186.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1186.ForeColor = System.Drawing.Color.White
        Me.Label1186.Location = New System.Drawing.Point(427, 163)
        Me.Label1186.Name = "Label1186"
        Me.Label1186.Size = New System.Drawing.Size(50, 13)
        Me.Label1186.TabIndex = 1952
        Me.Label1186.Text = "Save Text"
        'PName20
        Me.PName20.BackColor = System.Drawing.Color.Transparent
        Me.PName20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName20.Image = My.Resources.Resources.disk
        Me.PName20.Location = New System.Drawing.Point(405, 162)
        Me.PName20.Name = "PName20"
        Me.PName20.Size = New System.Drawing.Size(16, 14)
        Me.PName20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName20.TabIndex = 1951
        Me.PName20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName20, "Guardar el texto.")
        'Label1187
        Me.Label1187.AutoSize = True
        Me.Label1187.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1187.ForeColor = System.Drawing.Color.White
        Me.Label1187.Location = New System.Drawing.Point(426, 138)
        Me.Label1187.Name = "Label1187"
        Me.Label1187.Size = New System.Drawing.Size(50, 13)
        Me.Label1187.TabIndex = 1950
        Me.Label1187.Text = "Save Text"
        'PName19
        Me.PName19.BackColor = System.Drawing.Color.Transparent
        Me.PName19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName19.Image = My.Resources.Resources.disk
        Me.PName19.Location = New System.Drawing.Point(404, 138)
        Me.PName19.Name = "PName19"
        Me.PName19.Size = New System.Drawing.Size(16, 14)
        Me.PName19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName19.TabIndex = 1949
        Me.PName19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName19, "Guardar el texto.")
        'Label1188
        Me.Label1188.AutoSize = True
        Me.Label1188.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1188.ForeColor = System.Drawing.Color.White
        Me.Label1188.Location = New System.Drawing.Point(426, 117)
        Me.Label1188.Name = "Label1188"
        Me.Label1188.Size = New System.Drawing.Size(50, 13)
        Me.Label1188.TabIndex = 1948
        Me.Label1188.Text = "Save Text"
        'PName18
        Me.PName18.BackColor = System.Drawing.Color.Transparent
        Me.PName18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName18.Image = My.Resources.Resources.disk
        Me.PName18.Location = New System.Drawing.Point(404, 116)
        Me.PName18.Name = "PName18"
        Me.PName18.Size = New System.Drawing.Size(16, 14)
        Me.PName18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName18.TabIndex = 1947
        Me.PName18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName18, "Guardar el texto.")
        'AssignName21
        Me.AssignName21.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName21.Location = New System.Drawing.Point(135, 182)
        Me.AssignName21.Name = "AssignName21"
        Me.AssignName21.Size = New System.Drawing.Size(101, 18)
        Me.AssignName21.TabIndex = 1946
        Me.ToolTip2.SetToolTip(Me.AssignName21, "Entrar el nombre de la selección aquí.")
        Me.AssignName21.Visible = False
        'Label1189
        Me.Label1189.AutoSize = True
        Me.Label1189.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1189.ForeColor = System.Drawing.Color.White
        Me.Label1189.Location = New System.Drawing.Point(727, 184)
        Me.Label1189.Name = "Label1189"
        Me.Label1189.Size = New System.Drawing.Size(110, 13)
        Me.Label1189.TabIndex = 1945
        Me.Label1189.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1189, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor21
        Me.PNameSTbGColor21.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor21.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor21.Location = New System.Drawing.Point(706, 184)
        Me.PNameSTbGColor21.Name = "PNameSTbGColor21"
        Me.PNameSTbGColor21.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor21.TabIndex = 1944
        Me.PNameSTbGColor21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor21, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1190
        Me.Label1190.AutoSize = True
        Me.Label1190.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1190.ForeColor = System.Drawing.Color.White
        Me.Label1190.Location = New System.Drawing.Point(635, 184)
        Me.Label1190.Name = "Label1190"
        Me.Label1190.Size = New System.Drawing.Size(53, 13)
        Me.Label1190.TabIndex = 1943
        Me.Label1190.Text = "Text Color"
        'PNameSTColor21
        Me.PNameSTColor21.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor21.Image = My.Resources.Resources.palette
        Me.PNameSTColor21.Location = New System.Drawing.Point(615, 184)
        Me.PNameSTColor21.Name = "PNameSTColor21"
        Me.PNameSTColor21.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor21.TabIndex = 1942
        Me.PNameSTColor21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor21, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1191
        Me.Label1191.AutoSize = True
        Me.Label1191.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1191.ForeColor = System.Drawing.Color.White
        Me.Label1191.Location = New System.Drawing.Point(520, 184)
        Me.Label1191.Name = "Label1191"
        Me.Label1191.Size = New System.Drawing.Size(75, 13)
        Me.Label1191.TabIndex = 1941
        Me.Label1191.Text = "Text Font / Size"
        'PNameSfnt21
        Me.PNameSfnt21.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt21.Image = My.Resources.Resources.font
        Me.PNameSfnt21.Location = New System.Drawing.Point(500, 184)
        Me.PNameSfnt21.Name = "PNameSfnt21"
        Me.PNameSfnt21.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt21.TabIndex = 1940
        Me.PNameSfnt21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt21, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk21
        Me.AssignNameChk21.AutoSize = True
        Me.AssignNameChk21.FlatAppearance.BorderSize = 0
        Me.AssignNameChk21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk21.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk21.Location = New System.Drawing.Point(248, 182)
        Me.AssignNameChk21.Name = "AssignNameChk21"
        Me.AssignNameChk21.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk21.TabIndex = 1939
        Me.AssignNameChk21.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk21, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk21.UseVisualStyleBackColor = True
        'AssignName20
        Me.AssignName20.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName20.Location = New System.Drawing.Point(135, 159)
        Me.AssignName20.Name = "AssignName20"
        Me.AssignName20.Size = New System.Drawing.Size(101, 18)
        Me.AssignName20.TabIndex = 1938
        Me.ToolTip2.SetToolTip(Me.AssignName20, "Entrar el nombre de la selección aquí.")
        Me.AssignName20.Visible = False
        'Label1192
        Me.Label1192.AutoSize = True
        Me.Label1192.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1192.ForeColor = System.Drawing.Color.White
        Me.Label1192.Location = New System.Drawing.Point(727, 163)
        Me.Label1192.Name = "Label1192"
        Me.Label1192.Size = New System.Drawing.Size(110, 13)
        Me.Label1192.TabIndex = 1937
        Me.Label1192.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1192, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor20
        Me.PNameSTbGColor20.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor20.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor20.Location = New System.Drawing.Point(706, 162)
        Me.PNameSTbGColor20.Name = "PNameSTbGColor20"
        Me.PNameSTbGColor20.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor20.TabIndex = 1936
        Me.PNameSTbGColor20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor20, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1193
        Me.Label1193.AutoSize = True
        Me.Label1193.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1193.ForeColor = System.Drawing.Color.White
        Me.Label1193.Location = New System.Drawing.Point(635, 163)
        Me.Label1193.Name = "Label1193"
        Me.Label1193.Size = New System.Drawing.Size(53, 13)
        Me.Label1193.TabIndex = 1935
        Me.Label1193.Text = "Text Color"
        'PNameSTColor20
        Me.PNameSTColor20.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor20.Image = My.Resources.Resources.palette
        Me.PNameSTColor20.Location = New System.Drawing.Point(615, 162)
        Me.PNameSTColor20.Name = "PNameSTColor20"
        Me.PNameSTColor20.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor20.TabIndex = 1934
        Me.PNameSTColor20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor20, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1194
        Me.Label1194.AutoSize = True
        Me.Label1194.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1194.ForeColor = System.Drawing.Color.White
        Me.Label1194.Location = New System.Drawing.Point(520, 163)
        Me.Label1194.Name = "Label1194"
        Me.Label1194.Size = New System.Drawing.Size(75, 13)
        Me.Label1194.TabIndex = 1933
        Me.Label1194.Text = "Text Font / Size"
        'PNameSfnt20
        Me.PNameSfnt20.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt20.Image = My.Resources.Resources.font
        Me.PNameSfnt20.Location = New System.Drawing.Point(500, 162)
        Me.PNameSfnt20.Name = "PNameSfnt20"
        Me.PNameSfnt20.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt20.TabIndex = 1932
        Me.PNameSfnt20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt20, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk20
        Me.AssignNameChk20.AutoSize = True
        Me.AssignNameChk20.FlatAppearance.BorderSize = 0
        Me.AssignNameChk20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk20.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk20.Location = New System.Drawing.Point(248, 160)
        Me.AssignNameChk20.Name = "AssignNameChk20"
        Me.AssignNameChk20.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk20.TabIndex = 1931
        Me.AssignNameChk20.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk20, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk20.UseVisualStyleBackColor = True
        'AssignName19
        Me.AssignName19.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName19.Location = New System.Drawing.Point(134, 136)
        Me.AssignName19.Name = "AssignName19"
        Me.AssignName19.Size = New System.Drawing.Size(101, 18)
        Me.AssignName19.TabIndex = 1930
        Me.ToolTip2.SetToolTip(Me.AssignName19, "Entrar el nombre de la selección aquí.")
        Me.AssignName19.Visible = False
        'Label1195
        Me.Label1195.AutoSize = True
        Me.Label1195.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1195.ForeColor = System.Drawing.Color.White
        Me.Label1195.Location = New System.Drawing.Point(726, 138)
        Me.Label1195.Name = "Label1195"
        Me.Label1195.Size = New System.Drawing.Size(110, 13)
        Me.Label1195.TabIndex = 1929
        Me.Label1195.Text = "Text Background Color"
    End Sub

End Class
