Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart43()
        '
        'PNameSTColor10
        '
        Me.PNameSTColor10.Location = New System.Drawing.Point(615, 231)
        Me.PNameSTColor10.Name = "PNameSTColor10"
        Me.PNameSTColor10.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor10.TabIndex = 1838
        Me.PNameSTColor10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor10, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1152
        '
        Me.Label1152.AutoSize = True
        Me.Label1152.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1152.ForeColor = System.Drawing.Color.White
        Me.Label1152.Location = New System.Drawing.Point(520, 232)
        Me.Label1152.Name = "Label1152"
        Me.Label1152.Size = New System.Drawing.Size(75, 13)
        Me.Label1152.TabIndex = 1837
        Me.Label1152.Text = "Text Font / Size"
        '
        'PNameSfnt10
        '
        Me.PNameSfnt10.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt10.Image = My.Resources.Resources.font
        Me.PNameSfnt10.Location = New System.Drawing.Point(500, 231)
        Me.PNameSfnt10.Name = "PNameSfnt10"
        Me.PNameSfnt10.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt10.TabIndex = 1836
        Me.PNameSfnt10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt10, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk10
        '
        Me.AssignNameChk10.AutoSize = True
        Me.AssignNameChk10.FlatAppearance.BorderSize = 0
        Me.AssignNameChk10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk10.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk10.Location = New System.Drawing.Point(248, 229)
        Me.AssignNameChk10.Name = "AssignNameChk10"
        Me.AssignNameChk10.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk10.TabIndex = 1835
        Me.AssignNameChk10.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk10, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk10.UseVisualStyleBackColor = True
        '
        'Label1153
        '
        Me.Label1153.AutoSize = True
        Me.Label1153.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1153.ForeColor = System.Drawing.Color.White
        Me.Label1153.Location = New System.Drawing.Point(427, 207)
        Me.Label1153.Name = "Label1153"
        Me.Label1153.Size = New System.Drawing.Size(50, 13)
        Me.Label1153.TabIndex = 1834
        Me.Label1153.Text = "Save Text"
        '
        'PNameS9
        '
        Me.PNameS9.BackColor = System.Drawing.Color.Transparent
        Me.PNameS9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS9.Image = My.Resources.Resources.disk
        Me.PNameS9.Location = New System.Drawing.Point(405, 207)
        Me.PNameS9.Name = "PNameS9"
        Me.PNameS9.Size = New System.Drawing.Size(16, 14)
        Me.PNameS9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS9.TabIndex = 1833
        Me.PNameS9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS9, "Guardar el texto.")
        '
        'AssignName9
        '
        Me.AssignName9.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName9.Location = New System.Drawing.Point(135, 205)
        Me.AssignName9.Name = "AssignName9"
        Me.AssignName9.Size = New System.Drawing.Size(101, 18)
        Me.AssignName9.TabIndex = 1832
        Me.ToolTip2.SetToolTip(Me.AssignName9, "Entrar el nombre de la selección aquí.")
        Me.AssignName9.Visible = False
        '
        'Label1154
        '
        Me.Label1154.AutoSize = True
        Me.Label1154.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1154.ForeColor = System.Drawing.Color.White
        Me.Label1154.Location = New System.Drawing.Point(727, 207)
        Me.Label1154.Name = "Label1154"
        Me.Label1154.Size = New System.Drawing.Size(110, 13)
        Me.Label1154.TabIndex = 1831
        Me.Label1154.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1154, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor9
        '
        Me.PNameSTbGColor9.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor9.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor9.Location = New System.Drawing.Point(706, 207)
        Me.PNameSTbGColor9.Name = "PNameSTbGColor9"
        Me.PNameSTbGColor9.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor9.TabIndex = 1830
        Me.PNameSTbGColor9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor9, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label1155
        '
        Me.Label1155.AutoSize = True
        Me.Label1155.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1155.ForeColor = System.Drawing.Color.White
        Me.Label1155.Location = New System.Drawing.Point(635, 207)
        Me.Label1155.Name = "Label1155"
        Me.Label1155.Size = New System.Drawing.Size(53, 13)
        Me.Label1155.TabIndex = 1829
        Me.Label1155.Text = "Text Color"
        '
        'PNameSTColor9
        '
        Me.PNameSTColor9.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor9.Image = My.Resources.Resources.palette
        Me.PNameSTColor9.Location = New System.Drawing.Point(615, 207)
        Me.PNameSTColor9.Name = "PNameSTColor9"
        Me.PNameSTColor9.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor9.TabIndex = 1828
        Me.PNameSTColor9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor9, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1156
        '
        Me.Label1156.AutoSize = True
        Me.Label1156.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1156.ForeColor = System.Drawing.Color.White
        Me.Label1156.Location = New System.Drawing.Point(520, 207)
        Me.Label1156.Name = "Label1156"
        Me.Label1156.Size = New System.Drawing.Size(75, 13)
        Me.Label1156.TabIndex = 1827
        Me.Label1156.Text = "Text Font / Size"
        '
        'PNameSfnt9
        '
        Me.PNameSfnt9.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt9.Image = My.Resources.Resources.font
        Me.PNameSfnt9.Location = New System.Drawing.Point(500, 207)
        Me.PNameSfnt9.Name = "PNameSfnt9"
        Me.PNameSfnt9.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt9.TabIndex = 1826
        Me.PNameSfnt9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt9, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk9
        '
        Me.AssignNameChk9.AutoSize = True
        Me.AssignNameChk9.FlatAppearance.BorderSize = 0
        Me.AssignNameChk9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk9.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk9.Location = New System.Drawing.Point(248, 205)
        Me.AssignNameChk9.Name = "AssignNameChk9"
        Me.AssignNameChk9.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk9.TabIndex = 1825
        Me.AssignNameChk9.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk9, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk9.UseVisualStyleBackColor = True
        '
        'Label879
        '
        Me.Label879.AutoSize = True
        Me.Label879.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.ForeColor = System.Drawing.Color.White
        Me.Label879.Location = New System.Drawing.Point(427, 184)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(50, 13)
        Me.Label879.TabIndex = 1824
        Me.Label879.Text = "Save Text"
        '
        'PNameS8
        '
        Me.PNameS8.BackColor = System.Drawing.Color.Transparent
        Me.PNameS8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS8.Image = My.Resources.Resources.disk
        Me.PNameS8.Location = New System.Drawing.Point(405, 184)
        Me.PNameS8.Name = "PNameS8"
        Me.PNameS8.Size = New System.Drawing.Size(16, 14)
        Me.PNameS8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS8.TabIndex = 1823
        Me.PNameS8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS8, "Guardar el texto.")
        '
        'Label881
        '
        Me.Label881.AutoSize = True
        Me.Label881.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label881.ForeColor = System.Drawing.Color.White
        Me.Label881.Location = New System.Drawing.Point(427, 163)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(50, 13)
        Me.Label881.TabIndex = 1822
        Me.Label881.Text = "Save Text"
        '
        'PNameS7
        '
        Me.PNameS7.BackColor = System.Drawing.Color.Transparent
        Me.PNameS7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS7.Image = My.Resources.Resources.disk
        Me.PNameS7.Location = New System.Drawing.Point(405, 162)
        Me.PNameS7.Name = "PNameS7"
        Me.PNameS7.Size = New System.Drawing.Size(16, 14)
        Me.PNameS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS7.TabIndex = 1821
        Me.PNameS7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS7, "Guardar el texto.")
        '
        'Label882
        '
        Me.Label882.AutoSize = True
        Me.Label882.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.ForeColor = System.Drawing.Color.White
        Me.Label882.Location = New System.Drawing.Point(426, 138)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(50, 13)
        Me.Label882.TabIndex = 1820
        Me.Label882.Text = "Save Text"
        '
        'PNameS6
        '
        Me.PNameS6.BackColor = System.Drawing.Color.Transparent
        Me.PNameS6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS6.Image = My.Resources.Resources.disk
        Me.PNameS6.Location = New System.Drawing.Point(404, 138)
        Me.PNameS6.Name = "PNameS6"
        Me.PNameS6.Size = New System.Drawing.Size(16, 14)
        Me.PNameS6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS6.TabIndex = 1819
        Me.PNameS6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS6, "Guardar el texto.")
        '
        'Label883
        '
        Me.Label883.AutoSize = True
        Me.Label883.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.ForeColor = System.Drawing.Color.White
        Me.Label883.Location = New System.Drawing.Point(426, 117)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(50, 13)
        Me.Label883.TabIndex = 1818
        Me.Label883.Text = "Save Text"
        '
        'PNameS5
        '
        Me.PNameS5.BackColor = System.Drawing.Color.Transparent
        Me.PNameS5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS5.Image = My.Resources.Resources.disk
        Me.PNameS5.Location = New System.Drawing.Point(404, 116)
        Me.PNameS5.Name = "PNameS5"
        Me.PNameS5.Size = New System.Drawing.Size(16, 14)
        Me.PNameS5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS5.TabIndex = 1817
        Me.PNameS5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS5, "Guardar el texto.")
        '
        'AssignName8
        '
        Me.AssignName8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName8.Location = New System.Drawing.Point(135, 182)
        Me.AssignName8.Name = "AssignName8"
        Me.AssignName8.Size = New System.Drawing.Size(101, 18)
        Me.AssignName8.TabIndex = 1816
        Me.ToolTip2.SetToolTip(Me.AssignName8, "Entrar el nombre de la selección aquí.")
        Me.AssignName8.Visible = False
        '
        'Label884
        '
        Me.Label884.AutoSize = True
        Me.Label884.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label884.ForeColor = System.Drawing.Color.White
        Me.Label884.Location = New System.Drawing.Point(727, 184)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(110, 13)
        Me.Label884.TabIndex = 1815
        Me.Label884.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label884, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor8
        '
        Me.PNameSTbGColor8.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor8.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor8.Location = New System.Drawing.Point(706, 184)
        Me.PNameSTbGColor8.Name = "PNameSTbGColor8"
        Me.PNameSTbGColor8.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor8.TabIndex = 1814
        Me.PNameSTbGColor8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor8, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label885
        '
        Me.Label885.AutoSize = True
        Me.Label885.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label885.ForeColor = System.Drawing.Color.White
        Me.Label885.Location = New System.Drawing.Point(635, 184)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(53, 13)
        Me.Label885.TabIndex = 1813
        Me.Label885.Text = "Text Color"
        '
        'PNameSTColor8
        '
        Me.PNameSTColor8.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor8.Image = My.Resources.Resources.palette
        Me.PNameSTColor8.Location = New System.Drawing.Point(615, 184)
        Me.PNameSTColor8.Name = "PNameSTColor8"
        Me.PNameSTColor8.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor8.TabIndex = 1812
        Me.PNameSTColor8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor8, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label888
        '
        Me.Label888.AutoSize = True
        Me.Label888.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label888.ForeColor = System.Drawing.Color.White
        Me.Label888.Location = New System.Drawing.Point(520, 184)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(75, 13)
        Me.Label888.TabIndex = 1811
        Me.Label888.Text = "Text Font / Size"
        '
        'PNameSfnt8
        '
        Me.PNameSfnt8.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt8.Image = My.Resources.Resources.font
        Me.PNameSfnt8.Location = New System.Drawing.Point(500, 184)
        Me.PNameSfnt8.Name = "PNameSfnt8"
        Me.PNameSfnt8.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt8.TabIndex = 1810
        Me.PNameSfnt8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt8, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk8
        '
        Me.AssignNameChk8.AutoSize = True
        Me.AssignNameChk8.FlatAppearance.BorderSize = 0
        Me.AssignNameChk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk8.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk8.Location = New System.Drawing.Point(248, 182)
        Me.AssignNameChk8.Name = "AssignNameChk8"
        Me.AssignNameChk8.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk8.TabIndex = 1809
        Me.AssignNameChk8.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk8, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk8.UseVisualStyleBackColor = True
        '
        'AssignName7
        '
        Me.AssignName7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName7.Location = New System.Drawing.Point(135, 159)
        Me.AssignName7.Name = "AssignName7"
        Me.AssignName7.Size = New System.Drawing.Size(101, 18)
        Me.AssignName7.TabIndex = 1808
        Me.ToolTip2.SetToolTip(Me.AssignName7, "Entrar el nombre de la selección aquí.")
        Me.AssignName7.Visible = False
        '
        'Label894
        '
        Me.Label894.AutoSize = True
        Me.Label894.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label894.ForeColor = System.Drawing.Color.White
        Me.Label894.Location = New System.Drawing.Point(727, 163)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(110, 13)
        Me.Label894.TabIndex = 1807
        Me.Label894.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label894, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor7
        '
        Me.PNameSTbGColor7.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor7.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor7.Location = New System.Drawing.Point(706, 162)
        Me.PNameSTbGColor7.Name = "PNameSTbGColor7"
        Me.PNameSTbGColor7.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor7.TabIndex = 1806
        Me.PNameSTbGColor7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor7, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label895.ForeColor = System.Drawing.Color.White
        Me.Label895.Location = New System.Drawing.Point(635, 163)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(53, 13)
        Me.Label895.TabIndex = 1805
        Me.Label895.Text = "Text Color"
        '
        'PNameSTColor7
        '
        Me.PNameSTColor7.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor7.Image = My.Resources.Resources.palette
        Me.PNameSTColor7.Location = New System.Drawing.Point(615, 162)
        Me.PNameSTColor7.Name = "PNameSTColor7"
        Me.PNameSTColor7.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor7.TabIndex = 1804
        Me.PNameSTColor7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor7, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label896.ForeColor = System.Drawing.Color.White
        Me.Label896.Location = New System.Drawing.Point(520, 163)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(75, 13)
        Me.Label896.TabIndex = 1803
        Me.Label896.Text = "Text Font / Size"
        '
        'PNameSfnt7
        '
        Me.PNameSfnt7.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt7.Image = My.Resources.Resources.font
        Me.PNameSfnt7.Location = New System.Drawing.Point(500, 162)
        Me.PNameSfnt7.Name = "PNameSfnt7"
        Me.PNameSfnt7.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt7.TabIndex = 1802
        Me.PNameSfnt7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt7, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk7
        '
        Me.AssignNameChk7.AutoSize = True
        Me.AssignNameChk7.FlatAppearance.BorderSize = 0
        Me.AssignNameChk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk7.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk7.Location = New System.Drawing.Point(248, 160)
        Me.AssignNameChk7.Name = "AssignNameChk7"
        Me.AssignNameChk7.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk7.TabIndex = 1801
        Me.AssignNameChk7.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk7, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk7.UseVisualStyleBackColor = True
        '
        'AssignName6
        '
        Me.AssignName6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName6.Location = New System.Drawing.Point(134, 136)
        Me.AssignName6.Name = "AssignName6"
        Me.AssignName6.Size = New System.Drawing.Size(101, 18)
        Me.AssignName6.TabIndex = 1800
        Me.ToolTip2.SetToolTip(Me.AssignName6, "Entrar el nombre de la selección aquí.")
        Me.AssignName6.Visible = False
        '
        'Label1131
        '
        Me.Label1131.AutoSize = True
        Me.Label1131.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1131.ForeColor = System.Drawing.Color.White
        Me.Label1131.Location = New System.Drawing.Point(726, 138)
        Me.Label1131.Name = "Label1131"
        Me.Label1131.Size = New System.Drawing.Size(110, 13)
        Me.Label1131.TabIndex = 1799
        Me.Label1131.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1131, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor6
        '
        Me.PNameSTbGColor6.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor6.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor6.Location = New System.Drawing.Point(705, 138)
        Me.PNameSTbGColor6.Name = "PNameSTbGColor6"
        Me.PNameSTbGColor6.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor6.TabIndex = 1798
        Me.PNameSTbGColor6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor6, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label1132
        '
        Me.Label1132.AutoSize = True
        Me.Label1132.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1132.ForeColor = System.Drawing.Color.White
        Me.Label1132.Location = New System.Drawing.Point(634, 138)
        Me.Label1132.Name = "Label1132"
        Me.Label1132.Size = New System.Drawing.Size(53, 13)
        Me.Label1132.TabIndex = 1797
        Me.Label1132.Text = "Text Color"
        '
        'PNameSTColor6
        '
        Me.PNameSTColor6.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor6.Image = My.Resources.Resources.palette
        Me.PNameSTColor6.Location = New System.Drawing.Point(614, 138)
        Me.PNameSTColor6.Name = "PNameSTColor6"
        Me.PNameSTColor6.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor6.TabIndex = 1796
        Me.PNameSTColor6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor6, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1133
        '
        Me.Label1133.AutoSize = True
        Me.Label1133.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1133.ForeColor = System.Drawing.Color.White
        Me.Label1133.Location = New System.Drawing.Point(519, 138)
        Me.Label1133.Name = "Label1133"
        Me.Label1133.Size = New System.Drawing.Size(75, 13)
        Me.Label1133.TabIndex = 1795
        Me.Label1133.Text = "Text Font / Size"
        '
        'PNameSfnt6
        '
        Me.PNameSfnt6.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt6.Image = My.Resources.Resources.font
        Me.PNameSfnt6.Location = New System.Drawing.Point(499, 138)
        Me.PNameSfnt6.Name = "PNameSfnt6"
        Me.PNameSfnt6.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt6.TabIndex = 1794
        Me.PNameSfnt6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt6, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk6
        '
        Me.AssignNameChk6.AutoSize = True
        Me.AssignNameChk6.FlatAppearance.BorderSize = 0
        Me.AssignNameChk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk6.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk6.Location = New System.Drawing.Point(247, 136)
        Me.AssignNameChk6.Name = "AssignNameChk6"
        Me.AssignNameChk6.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk6.TabIndex = 1793
        Me.AssignNameChk6.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk6, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk6.UseVisualStyleBackColor = True
        '
        'AssignName5
        '
        Me.AssignName5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName5.Location = New System.Drawing.Point(134, 113)
        Me.AssignName5.Name = "AssignName5"
        Me.AssignName5.Size = New System.Drawing.Size(101, 18)
        Me.AssignName5.TabIndex = 1792
        Me.ToolTip2.SetToolTip(Me.AssignName5, "Entrar el nombre de la selección aquí.")
        Me.AssignName5.Visible = False
        '
        'Label1134
        '
        Me.Label1134.AutoSize = True
        Me.Label1134.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1134.ForeColor = System.Drawing.Color.White
        Me.Label1134.Location = New System.Drawing.Point(726, 117)
        Me.Label1134.Name = "Label1134"
        Me.Label1134.Size = New System.Drawing.Size(110, 13)
        Me.Label1134.TabIndex = 1791
        Me.Label1134.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1134, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor5
        '
        Me.PNameSTbGColor5.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor5.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor5.Location = New System.Drawing.Point(705, 116)
        Me.PNameSTbGColor5.Name = "PNameSTbGColor5"
        Me.PNameSTbGColor5.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor5.TabIndex = 1790
        Me.PNameSTbGColor5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor5, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label1135
        '
        Me.Label1135.AutoSize = True
        Me.Label1135.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1135.ForeColor = System.Drawing.Color.White
        Me.Label1135.Location = New System.Drawing.Point(634, 117)
        Me.Label1135.Name = "Label1135"
        Me.Label1135.Size = New System.Drawing.Size(53, 13)
        Me.Label1135.TabIndex = 1789
        Me.Label1135.Text = "Text Color"
        '
        'PNameSTColor5
        '
        Me.PNameSTColor5.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor5.Image = My.Resources.Resources.palette
        Me.PNameSTColor5.Location = New System.Drawing.Point(614, 116)
        Me.PNameSTColor5.Name = "PNameSTColor5"
        Me.PNameSTColor5.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor5.TabIndex = 1788
        Me.PNameSTColor5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor5, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1136
        '
        Me.Label1136.AutoSize = True
        Me.Label1136.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1136.ForeColor = System.Drawing.Color.White
        Me.Label1136.Location = New System.Drawing.Point(519, 117)
        Me.Label1136.Name = "Label1136"
        Me.Label1136.Size = New System.Drawing.Size(75, 13)
        Me.Label1136.TabIndex = 1787
        Me.Label1136.Text = "Text Font / Size"
        '
        'PNameSfnt5
        '
        Me.PNameSfnt5.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt5.Image = My.Resources.Resources.font
        Me.PNameSfnt5.Location = New System.Drawing.Point(499, 116)
        Me.PNameSfnt5.Name = "PNameSfnt5"
        Me.PNameSfnt5.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt5.TabIndex = 1786
        Me.PNameSfnt5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt5, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk5
        '
        Me.AssignNameChk5.AutoSize = True
        Me.AssignNameChk5.FlatAppearance.BorderSize = 0
        Me.AssignNameChk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk5.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk5.Location = New System.Drawing.Point(247, 114)
        Me.AssignNameChk5.Name = "AssignNameChk5"
        Me.AssignNameChk5.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk5.TabIndex = 1785
        Me.AssignNameChk5.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk5, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk5.UseVisualStyleBackColor = True
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.ForeColor = System.Drawing.Color.White
        Me.Label742.Location = New System.Drawing.Point(426, 92)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(50, 13)
        Me.Label742.TabIndex = 1784
        Me.Label742.Text = "Save Text"
        '
        'PNameS4
        '
        Me.PNameS4.BackColor = System.Drawing.Color.Transparent
        Me.PNameS4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS4.Image = My.Resources.Resources.disk
        Me.PNameS4.Location = New System.Drawing.Point(404, 92)
        Me.PNameS4.Name = "PNameS4"
        Me.PNameS4.Size = New System.Drawing.Size(16, 14)
        Me.PNameS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS4.TabIndex = 1783
        Me.PNameS4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS4, "Guardar el texto.")
        '
        'Label798
        '
        Me.Label798.AutoSize = True
        Me.Label798.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label798.ForeColor = System.Drawing.Color.White
        Me.Label798.Location = New System.Drawing.Point(426, 71)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(50, 13)
        Me.Label798.TabIndex = 1782
        Me.Label798.Text = "Save Text"
        '
        'PNameS3
        '
        Me.PNameS3.BackColor = System.Drawing.Color.Transparent
        Me.PNameS3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS3.Image = My.Resources.Resources.disk
        Me.PNameS3.Location = New System.Drawing.Point(404, 70)
        Me.PNameS3.Name = "PNameS3"
        Me.PNameS3.Size = New System.Drawing.Size(16, 14)
        Me.PNameS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS3.TabIndex = 1781
        Me.PNameS3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS3, "Guardar el texto.")
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label800.ForeColor = System.Drawing.Color.White
        Me.Label800.Location = New System.Drawing.Point(425, 46)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(50, 13)
        Me.Label800.TabIndex = 1780
        Me.Label800.Text = "Save Text"
        '
        'PNameS2
        '
        Me.PNameS2.BackColor = System.Drawing.Color.Transparent
        Me.PNameS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS2.Image = My.Resources.Resources.disk
        Me.PNameS2.Location = New System.Drawing.Point(403, 46)
        Me.PNameS2.Name = "PNameS2"
        Me.PNameS2.Size = New System.Drawing.Size(16, 14)
        Me.PNameS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS2.TabIndex = 1779
        Me.PNameS2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS2, "Guardar el texto.")
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label808.ForeColor = System.Drawing.Color.White
        Me.Label808.Location = New System.Drawing.Point(425, 25)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(50, 13)
        Me.Label808.TabIndex = 1778
        Me.Label808.Text = "Save Text"
        '
        'PNameS1
        '
        Me.PNameS1.BackColor = System.Drawing.Color.Transparent
        Me.PNameS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS1.Image = My.Resources.Resources.disk
        Me.PNameS1.Location = New System.Drawing.Point(403, 24)
        Me.PNameS1.Name = "PNameS1"
        Me.PNameS1.Size = New System.Drawing.Size(16, 14)
        Me.PNameS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS1.TabIndex = 1777
        Me.PNameS1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS1, "Guardar el texto.")
        '
        'AssignName4
        '
        Me.AssignName4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName4.Location = New System.Drawing.Point(134, 90)
        Me.AssignName4.Name = "AssignName4"
        Me.AssignName4.Size = New System.Drawing.Size(101, 18)
        Me.AssignName4.TabIndex = 1776
        Me.ToolTip2.SetToolTip(Me.AssignName4, "Entrar el nombre de la selección aquí.")
        Me.AssignName4.Visible = False
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label707.ForeColor = System.Drawing.Color.White
        Me.Label707.Location = New System.Drawing.Point(726, 92)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(110, 13)
        Me.Label707.TabIndex = 1775
        Me.Label707.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label707, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor4
        '
        Me.PNameSTbGColor4.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor4.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor4.Location = New System.Drawing.Point(705, 92)
        Me.PNameSTbGColor4.Name = "PNameSTbGColor4"
        Me.PNameSTbGColor4.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor4.TabIndex = 1774
        Me.PNameSTbGColor4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor4, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.ForeColor = System.Drawing.Color.White
        Me.Label708.Location = New System.Drawing.Point(634, 92)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(53, 13)
        Me.Label708.TabIndex = 1773
        Me.Label708.Text = "Text Color"
        '
        'PNameSTColor4
        '
        Me.PNameSTColor4.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor4.Image = My.Resources.Resources.palette
        Me.PNameSTColor4.Location = New System.Drawing.Point(614, 92)
        Me.PNameSTColor4.Name = "PNameSTColor4"
        Me.PNameSTColor4.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor4.TabIndex = 1772
        Me.PNameSTColor4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor4, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.ForeColor = System.Drawing.Color.White
        Me.Label738.Location = New System.Drawing.Point(519, 92)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(75, 13)
        Me.Label738.TabIndex = 1771
        Me.Label738.Text = "Text Font / Size"
        '
        'PNameSfnt4
        '
        Me.PNameSfnt4.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt4.Image = My.Resources.Resources.font
        Me.PNameSfnt4.Location = New System.Drawing.Point(499, 92)
        Me.PNameSfnt4.Name = "PNameSfnt4"
        Me.PNameSfnt4.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt4.TabIndex = 1770
        Me.PNameSfnt4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt4, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk4
        '
        Me.AssignNameChk4.AutoSize = True
        Me.AssignNameChk4.FlatAppearance.BorderSize = 0
        Me.AssignNameChk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk4.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk4.Location = New System.Drawing.Point(247, 90)
        Me.AssignNameChk4.Name = "AssignNameChk4"
        Me.AssignNameChk4.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk4.TabIndex = 1769
        Me.AssignNameChk4.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk4, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk4.UseVisualStyleBackColor = True
        '
        'AssignName3
        '
        Me.AssignName3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName3.Location = New System.Drawing.Point(134, 67)
        Me.AssignName3.Name = "AssignName3"
        Me.AssignName3.Size = New System.Drawing.Size(101, 18)
        Me.AssignName3.TabIndex = 1768
        Me.ToolTip2.SetToolTip(Me.AssignName3, "Entrar el nombre de la selección aquí.")
        Me.AssignName3.Visible = False
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.ForeColor = System.Drawing.Color.White
        Me.Label739.Location = New System.Drawing.Point(726, 71)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(110, 13)
        Me.Label739.TabIndex = 1767
        Me.Label739.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label739, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor3
        '
        Me.PNameSTbGColor3.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor3.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor3.Location = New System.Drawing.Point(705, 70)
        Me.PNameSTbGColor3.Name = "PNameSTbGColor3"
        Me.PNameSTbGColor3.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor3.TabIndex = 1766
        Me.PNameSTbGColor3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor3, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.ForeColor = System.Drawing.Color.White
        Me.Label740.Location = New System.Drawing.Point(634, 71)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(53, 13)
        Me.Label740.TabIndex = 1765
        Me.Label740.Text = "Text Color"
        '
        'PNameSTColor3
        '
        Me.PNameSTColor3.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor3.Image = My.Resources.Resources.palette
        Me.PNameSTColor3.Location = New System.Drawing.Point(614, 70)
        Me.PNameSTColor3.Name = "PNameSTColor3"
        Me.PNameSTColor3.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor3.TabIndex = 1764
        Me.PNameSTColor3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor3, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.ForeColor = System.Drawing.Color.White
        Me.Label741.Location = New System.Drawing.Point(519, 71)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(75, 13)
        Me.Label741.TabIndex = 1763
        Me.Label741.Text = "Text Font / Size"
        '
        'PNameSfnt3
        '
        Me.PNameSfnt3.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt3.Image = My.Resources.Resources.font
        Me.PNameSfnt3.Location = New System.Drawing.Point(499, 70)
        Me.PNameSfnt3.Name = "PNameSfnt3"
        Me.PNameSfnt3.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt3.TabIndex = 1762
        Me.PNameSfnt3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt3, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        '
        'AssignNameChk3
        '
        Me.AssignNameChk3.AutoSize = True
        Me.AssignNameChk3.FlatAppearance.BorderSize = 0
        Me.AssignNameChk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk3.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk3.Location = New System.Drawing.Point(247, 68)
        Me.AssignNameChk3.Name = "AssignNameChk3"
        Me.AssignNameChk3.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk3.TabIndex = 1761
        Me.AssignNameChk3.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk3, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk3.UseVisualStyleBackColor = True
        '
        'AssignName2
        '
        Me.AssignName2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName2.Location = New System.Drawing.Point(133, 44)
        Me.AssignName2.Name = "AssignName2"
        Me.AssignName2.Size = New System.Drawing.Size(101, 18)
        Me.AssignName2.TabIndex = 1760
        Me.ToolTip2.SetToolTip(Me.AssignName2, "Entrar el nombre de la selección aquí.")
        Me.AssignName2.Visible = False
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.ForeColor = System.Drawing.Color.White
        Me.Label399.Location = New System.Drawing.Point(725, 46)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(110, 13)
        Me.Label399.TabIndex = 1759
        Me.Label399.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label399, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor2
        '
        Me.PNameSTbGColor2.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor2.Image = My.Resources.Resources.palette
    End Sub

End Class
