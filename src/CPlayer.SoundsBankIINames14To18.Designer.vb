Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart46()
        '
        'Label1195
        '
        Me.ToolTip2.SetToolTip(Me.Label1195, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar " & _
        "las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor19
        '
        Me.PNameSTbGColor19.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor19.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor19.Location = New System.Drawing.Point(705, 138)
        Me.PNameSTbGColor19.Name = "PNameSTbGColor19"
        Me.PNameSTbGColor19.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor19.TabIndex = 1928
        Me.PNameSTbGColor19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor19, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1196
        '
        Me.Label1196.AutoSize = True
        Me.Label1196.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1196.ForeColor = System.Drawing.Color.White
        Me.Label1196.Location = New System.Drawing.Point(634, 138)
        Me.Label1196.Name = "Label1196"
        Me.Label1196.Size = New System.Drawing.Size(53, 13)
        Me.Label1196.TabIndex = 1927
        Me.Label1196.Text = "Text Color"
        '
        'PNameSTColor19
        '
        Me.PNameSTColor19.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor19.Image = My.Resources.Resources.palette
        Me.PNameSTColor19.Location = New System.Drawing.Point(614, 138)
        Me.PNameSTColor19.Name = "PNameSTColor19"
        Me.PNameSTColor19.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor19.TabIndex = 1926
        Me.PNameSTColor19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor19, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1197
        '
        Me.Label1197.AutoSize = True
        Me.Label1197.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1197.ForeColor = System.Drawing.Color.White
        Me.Label1197.Location = New System.Drawing.Point(519, 138)
        Me.Label1197.Name = "Label1197"
        Me.Label1197.Size = New System.Drawing.Size(75, 13)
        Me.Label1197.TabIndex = 1925
        Me.Label1197.Text = "Text Font / Size"
        '
        'PNameSfnt19
        '
        Me.PNameSfnt19.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt19.Image = My.Resources.Resources.font
        Me.PNameSfnt19.Location = New System.Drawing.Point(499, 138)
        Me.PNameSfnt19.Name = "PNameSfnt19"
        Me.PNameSfnt19.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt19.TabIndex = 1924
        Me.PNameSfnt19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt19, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk19
        '
        Me.AssignNameChk19.AutoSize = True
        Me.AssignNameChk19.FlatAppearance.BorderSize = 0
        Me.AssignNameChk19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk19.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk19.Location = New System.Drawing.Point(247, 136)
        Me.AssignNameChk19.Name = "AssignNameChk19"
        Me.AssignNameChk19.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk19.TabIndex = 1923
        Me.AssignNameChk19.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk19, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk19.UseVisualStyleBackColor = True
        '
        'AssignName18
        '
        Me.AssignName18.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName18.Location = New System.Drawing.Point(134, 113)
        Me.AssignName18.Name = "AssignName18"
        Me.AssignName18.Size = New System.Drawing.Size(101, 18)
        Me.AssignName18.TabIndex = 1922
        Me.ToolTip2.SetToolTip(Me.AssignName18, "Entrar el nombre de la selección aquí.")
        Me.AssignName18.Visible = False
        '
        'Label1198
        '
        Me.Label1198.AutoSize = True
        Me.Label1198.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1198.ForeColor = System.Drawing.Color.White
        Me.Label1198.Location = New System.Drawing.Point(726, 117)
        Me.Label1198.Name = "Label1198"
        Me.Label1198.Size = New System.Drawing.Size(110, 13)
        Me.Label1198.TabIndex = 1921
        Me.Label1198.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1198, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para vi" & _
        "sualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor18
        '
        Me.PNameSTbGColor18.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor18.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor18.Location = New System.Drawing.Point(705, 116)
        Me.PNameSTbGColor18.Name = "PNameSTbGColor18"
        Me.PNameSTbGColor18.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor18.TabIndex = 1920
        Me.PNameSTbGColor18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor18, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1199
        '
        Me.Label1199.AutoSize = True
        Me.Label1199.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1199.ForeColor = System.Drawing.Color.White
        Me.Label1199.Location = New System.Drawing.Point(634, 117)
        Me.Label1199.Name = "Label1199"
        Me.Label1199.Size = New System.Drawing.Size(53, 13)
        Me.Label1199.TabIndex = 1919
        Me.Label1199.Text = "Text Color"
        '
        'PNameSTColor18
        '
        Me.PNameSTColor18.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor18.Image = My.Resources.Resources.palette
        Me.PNameSTColor18.Location = New System.Drawing.Point(614, 116)
        Me.PNameSTColor18.Name = "PNameSTColor18"
        Me.PNameSTColor18.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor18.TabIndex = 1918
        Me.PNameSTColor18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor18, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1200
        '
        Me.Label1200.AutoSize = True
        Me.Label1200.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1200.ForeColor = System.Drawing.Color.White
        Me.Label1200.Location = New System.Drawing.Point(519, 117)
        Me.Label1200.Name = "Label1200"
        Me.Label1200.Size = New System.Drawing.Size(75, 13)
        Me.Label1200.TabIndex = 1917
        Me.Label1200.Text = "Text Font / Size"
        '
        'PNameSfnt18
        '
        Me.PNameSfnt18.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt18.Image = My.Resources.Resources.font
        Me.PNameSfnt18.Location = New System.Drawing.Point(499, 116)
        Me.PNameSfnt18.Name = "PNameSfnt18"
        Me.PNameSfnt18.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt18.TabIndex = 1916
        Me.PNameSfnt18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt18, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk18
        '
        Me.AssignNameChk18.AutoSize = True
        Me.AssignNameChk18.FlatAppearance.BorderSize = 0
        Me.AssignNameChk18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk18.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk18.Location = New System.Drawing.Point(247, 114)
        Me.AssignNameChk18.Name = "AssignNameChk18"
        Me.AssignNameChk18.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk18.TabIndex = 1915
        Me.AssignNameChk18.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk18, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk18.UseVisualStyleBackColor = True
        '
        'Label1201
        '
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1201.ForeColor = System.Drawing.Color.White
        Me.Label1201.Location = New System.Drawing.Point(426, 92)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(50, 13)
        Me.Label1201.TabIndex = 1914
        Me.Label1201.Text = "Save Text"
        '
        'PName17
        '
        Me.PName17.BackColor = System.Drawing.Color.Transparent
        Me.PName17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName17.Image = My.Resources.Resources.disk
        Me.PName17.Location = New System.Drawing.Point(404, 92)
        Me.PName17.Name = "PName17"
        Me.PName17.Size = New System.Drawing.Size(16, 14)
        Me.PName17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName17.TabIndex = 1913
        Me.PName17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName17, "Guardar el texto.")
        '
        'Label1202
        '
        Me.Label1202.AutoSize = True
        Me.Label1202.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1202.ForeColor = System.Drawing.Color.White
        Me.Label1202.Location = New System.Drawing.Point(426, 71)
        Me.Label1202.Name = "Label1202"
        Me.Label1202.Size = New System.Drawing.Size(50, 13)
        Me.Label1202.TabIndex = 1912
        Me.Label1202.Text = "Save Text"
        '
        'PName16
        '
        Me.PName16.BackColor = System.Drawing.Color.Transparent
        Me.PName16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName16.Image = My.Resources.Resources.disk
        Me.PName16.Location = New System.Drawing.Point(404, 70)
        Me.PName16.Name = "PName16"
        Me.PName16.Size = New System.Drawing.Size(16, 14)
        Me.PName16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName16.TabIndex = 1911
        Me.PName16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName16, "Guardar el texto.")
        '
        'Label1203
        '
        Me.Label1203.AutoSize = True
        Me.Label1203.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1203.ForeColor = System.Drawing.Color.White
        Me.Label1203.Location = New System.Drawing.Point(425, 46)
        Me.Label1203.Name = "Label1203"
        Me.Label1203.Size = New System.Drawing.Size(50, 13)
        Me.Label1203.TabIndex = 1910
        Me.Label1203.Text = "Save Text"
        '
        'PName15
        '
        Me.PName15.BackColor = System.Drawing.Color.Transparent
        Me.PName15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName15.Image = My.Resources.Resources.disk
        Me.PName15.Location = New System.Drawing.Point(403, 46)
        Me.PName15.Name = "PName15"
        Me.PName15.Size = New System.Drawing.Size(16, 14)
        Me.PName15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName15.TabIndex = 1909
        Me.PName15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName15, "Guardar el texto.")
        '
        'Label1204
        '
        Me.Label1204.AutoSize = True
        Me.Label1204.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1204.ForeColor = System.Drawing.Color.White
        Me.Label1204.Location = New System.Drawing.Point(425, 25)
        Me.Label1204.Name = "Label1204"
        Me.Label1204.Size = New System.Drawing.Size(50, 13)
        Me.Label1204.TabIndex = 1908
        Me.Label1204.Text = "Save Text"
        '
        'PName14
        '
        Me.PName14.BackColor = System.Drawing.Color.Transparent
        Me.PName14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PName14.Image = My.Resources.Resources.disk
        Me.PName14.Location = New System.Drawing.Point(403, 24)
        Me.PName14.Name = "PName14"
        Me.PName14.Size = New System.Drawing.Size(16, 14)
        Me.PName14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PName14.TabIndex = 1907
        Me.PName14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PName14, "Guardar el texto.")
        '
        'AssignName17
        '
        Me.AssignName17.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName17.Location = New System.Drawing.Point(134, 90)
        Me.AssignName17.Name = "AssignName17"
        Me.AssignName17.Size = New System.Drawing.Size(101, 18)
        Me.AssignName17.TabIndex = 1906
        Me.ToolTip2.SetToolTip(Me.AssignName17, "Entrar el nombre de la selección aquí.")
        Me.AssignName17.Visible = False
        '
        'Label1205
        '
        Me.Label1205.AutoSize = True
        Me.Label1205.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1205.ForeColor = System.Drawing.Color.White
        Me.Label1205.Location = New System.Drawing.Point(726, 92)
        Me.Label1205.Name = "Label1205"
        Me.Label1205.Size = New System.Drawing.Size(110, 13)
        Me.Label1205.TabIndex = 1905
        Me.Label1205.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1205, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para vi" & _
        "sualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor17
        '
        Me.PNameSTbGColor17.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor17.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor17.Location = New System.Drawing.Point(705, 92)
        Me.PNameSTbGColor17.Name = "PNameSTbGColor17"
        Me.PNameSTbGColor17.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor17.TabIndex = 1904
        Me.PNameSTbGColor17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor17, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1206
        '
        Me.Label1206.AutoSize = True
        Me.Label1206.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1206.ForeColor = System.Drawing.Color.White
        Me.Label1206.Location = New System.Drawing.Point(634, 92)
        Me.Label1206.Name = "Label1206"
        Me.Label1206.Size = New System.Drawing.Size(53, 13)
        Me.Label1206.TabIndex = 1903
        Me.Label1206.Text = "Text Color"
        '
        'PNameSTColor17
        '
        Me.PNameSTColor17.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor17.Image = My.Resources.Resources.palette
        Me.PNameSTColor17.Location = New System.Drawing.Point(614, 92)
        Me.PNameSTColor17.Name = "PNameSTColor17"
        Me.PNameSTColor17.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor17.TabIndex = 1902
        Me.PNameSTColor17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor17, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1207
        '
        Me.Label1207.AutoSize = True
        Me.Label1207.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1207.ForeColor = System.Drawing.Color.White
        Me.Label1207.Location = New System.Drawing.Point(519, 92)
        Me.Label1207.Name = "Label1207"
        Me.Label1207.Size = New System.Drawing.Size(75, 13)
        Me.Label1207.TabIndex = 1901
        Me.Label1207.Text = "Text Font / Size"
        '
        'PNameSfnt17
        '
        Me.PNameSfnt17.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt17.Image = My.Resources.Resources.font
        Me.PNameSfnt17.Location = New System.Drawing.Point(499, 92)
        Me.PNameSfnt17.Name = "PNameSfnt17"
        Me.PNameSfnt17.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt17.TabIndex = 1900
        Me.PNameSfnt17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt17, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk17
        '
        Me.AssignNameChk17.AutoSize = True
        Me.AssignNameChk17.FlatAppearance.BorderSize = 0
        Me.AssignNameChk17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk17.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk17.Location = New System.Drawing.Point(247, 90)
        Me.AssignNameChk17.Name = "AssignNameChk17"
        Me.AssignNameChk17.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk17.TabIndex = 1899
        Me.AssignNameChk17.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk17, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk17.UseVisualStyleBackColor = True
        '
        'AssignName16
        '
        Me.AssignName16.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName16.Location = New System.Drawing.Point(134, 67)
        Me.AssignName16.Name = "AssignName16"
        Me.AssignName16.Size = New System.Drawing.Size(101, 18)
        Me.AssignName16.TabIndex = 1898
        Me.ToolTip2.SetToolTip(Me.AssignName16, "Entrar el nombre de la selección aquí.")
        Me.AssignName16.Visible = False
        '
        'Label1208
        '
        Me.Label1208.AutoSize = True
        Me.Label1208.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1208.ForeColor = System.Drawing.Color.White
        Me.Label1208.Location = New System.Drawing.Point(726, 71)
        Me.Label1208.Name = "Label1208"
        Me.Label1208.Size = New System.Drawing.Size(110, 13)
        Me.Label1208.TabIndex = 1897
        Me.Label1208.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1208, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para vi" & _
        "sualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor16
        '
        Me.PNameSTbGColor16.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor16.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor16.Location = New System.Drawing.Point(705, 70)
        Me.PNameSTbGColor16.Name = "PNameSTbGColor16"
        Me.PNameSTbGColor16.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor16.TabIndex = 1896
        Me.PNameSTbGColor16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor16, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1209
        '
        Me.Label1209.AutoSize = True
        Me.Label1209.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1209.ForeColor = System.Drawing.Color.White
        Me.Label1209.Location = New System.Drawing.Point(634, 71)
        Me.Label1209.Name = "Label1209"
        Me.Label1209.Size = New System.Drawing.Size(53, 13)
        Me.Label1209.TabIndex = 1895
        Me.Label1209.Text = "Text Color"
        '
        'PNameSTColor16
        '
        Me.PNameSTColor16.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor16.Image = My.Resources.Resources.palette
        Me.PNameSTColor16.Location = New System.Drawing.Point(614, 70)
        Me.PNameSTColor16.Name = "PNameSTColor16"
        Me.PNameSTColor16.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor16.TabIndex = 1894
        Me.PNameSTColor16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor16, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1210
        '
        Me.Label1210.AutoSize = True
        Me.Label1210.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1210.ForeColor = System.Drawing.Color.White
        Me.Label1210.Location = New System.Drawing.Point(519, 71)
        Me.Label1210.Name = "Label1210"
        Me.Label1210.Size = New System.Drawing.Size(75, 13)
        Me.Label1210.TabIndex = 1893
        Me.Label1210.Text = "Text Font / Size"
        '
        'PNameSfnt16
        '
        Me.PNameSfnt16.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt16.Image = My.Resources.Resources.font
        Me.PNameSfnt16.Location = New System.Drawing.Point(499, 70)
        Me.PNameSfnt16.Name = "PNameSfnt16"
        Me.PNameSfnt16.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt16.TabIndex = 1892
        Me.PNameSfnt16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt16, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk16
        '
        Me.AssignNameChk16.AutoSize = True
        Me.AssignNameChk16.FlatAppearance.BorderSize = 0
        Me.AssignNameChk16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk16.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk16.Location = New System.Drawing.Point(247, 68)
        Me.AssignNameChk16.Name = "AssignNameChk16"
        Me.AssignNameChk16.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk16.TabIndex = 1891
        Me.AssignNameChk16.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk16, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk16.UseVisualStyleBackColor = True
        '
        'AssignName15
        '
        Me.AssignName15.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName15.Location = New System.Drawing.Point(133, 44)
        Me.AssignName15.Name = "AssignName15"
        Me.AssignName15.Size = New System.Drawing.Size(101, 18)
        Me.AssignName15.TabIndex = 1890
        Me.ToolTip2.SetToolTip(Me.AssignName15, "Entrar el nombre de la selección aquí.")
        Me.AssignName15.Visible = False
        '
        'Label1211
        '
        Me.Label1211.AutoSize = True
        Me.Label1211.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1211.ForeColor = System.Drawing.Color.White
        Me.Label1211.Location = New System.Drawing.Point(725, 46)
        Me.Label1211.Name = "Label1211"
        Me.Label1211.Size = New System.Drawing.Size(110, 13)
        Me.Label1211.TabIndex = 1889
        Me.Label1211.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1211, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para vi" & _
        "sualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor15
        '
        Me.PNameSTbGColor15.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor15.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor15.Location = New System.Drawing.Point(704, 46)
        Me.PNameSTbGColor15.Name = "PNameSTbGColor15"
        Me.PNameSTbGColor15.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor15.TabIndex = 1888
        Me.PNameSTbGColor15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor15, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1212
        '
        Me.Label1212.AutoSize = True
        Me.Label1212.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1212.ForeColor = System.Drawing.Color.White
        Me.Label1212.Location = New System.Drawing.Point(633, 46)
        Me.Label1212.Name = "Label1212"
        Me.Label1212.Size = New System.Drawing.Size(53, 13)
        Me.Label1212.TabIndex = 1887
        Me.Label1212.Text = "Text Color"
        '
        'PNameSTColor15
        '
        Me.PNameSTColor15.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor15.Image = My.Resources.Resources.palette
        Me.PNameSTColor15.Location = New System.Drawing.Point(613, 46)
        Me.PNameSTColor15.Name = "PNameSTColor15"
        Me.PNameSTColor15.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor15.TabIndex = 1886
        Me.PNameSTColor15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor15, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1213
        '
        Me.Label1213.AutoSize = True
        Me.Label1213.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1213.ForeColor = System.Drawing.Color.White
        Me.Label1213.Location = New System.Drawing.Point(518, 46)
        Me.Label1213.Name = "Label1213"
        Me.Label1213.Size = New System.Drawing.Size(75, 13)
        Me.Label1213.TabIndex = 1885
        Me.Label1213.Text = "Text Font / Size"
        '
        'PNameSfnt15
        '
        Me.PNameSfnt15.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt15.Image = My.Resources.Resources.font
        Me.PNameSfnt15.Location = New System.Drawing.Point(498, 46)
        Me.PNameSfnt15.Name = "PNameSfnt15"
        Me.PNameSfnt15.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt15.TabIndex = 1884
        Me.PNameSfnt15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt15, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk15
        '
        Me.AssignNameChk15.AutoSize = True
        Me.AssignNameChk15.FlatAppearance.BorderSize = 0
        Me.AssignNameChk15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk15.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk15.Location = New System.Drawing.Point(246, 44)
        Me.AssignNameChk15.Name = "AssignNameChk15"
        Me.AssignNameChk15.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk15.TabIndex = 1883
        Me.AssignNameChk15.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk15, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk15.UseVisualStyleBackColor = True
        '
        'AssignName14
        '
        Me.AssignName14.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName14.Location = New System.Drawing.Point(133, 21)
        Me.AssignName14.Name = "AssignName14"
        Me.AssignName14.Size = New System.Drawing.Size(101, 18)
        Me.AssignName14.TabIndex = 1882
        Me.ToolTip2.SetToolTip(Me.AssignName14, "Entrar el nombre de la selección aquí.")
        Me.AssignName14.Visible = False
        '
        'Label1214
        '
        Me.Label1214.AutoSize = True
        Me.Label1214.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1214.ForeColor = System.Drawing.Color.White
        Me.Label1214.Location = New System.Drawing.Point(725, 25)
        Me.Label1214.Name = "Label1214"
        Me.Label1214.Size = New System.Drawing.Size(110, 13)
        Me.Label1214.TabIndex = 1881
        Me.Label1214.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1214, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para vi" & _
        "sualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        '
        'PNameSTbGColor14
        '
        Me.PNameSTbGColor14.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor14.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor14.Location = New System.Drawing.Point(704, 24)
        Me.PNameSTbGColor14.Name = "PNameSTbGColor14"
        Me.PNameSTbGColor14.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor14.TabIndex = 1880
        Me.PNameSTbGColor14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor14, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que s" & _
        "e visualizará al frente.")
        '
        'Label1215
        '
        Me.Label1215.AutoSize = True
        Me.Label1215.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1215.ForeColor = System.Drawing.Color.White
        Me.Label1215.Location = New System.Drawing.Point(633, 25)
        Me.Label1215.Name = "Label1215"
        Me.Label1215.Size = New System.Drawing.Size(53, 13)
        Me.Label1215.TabIndex = 1879
        Me.Label1215.Text = "Text Color"
        '
        'PNameSTColor14
        '
        Me.PNameSTColor14.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor14.Image = My.Resources.Resources.palette
        Me.PNameSTColor14.Location = New System.Drawing.Point(613, 24)
        Me.PNameSTColor14.Name = "PNameSTColor14"
        Me.PNameSTColor14.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor14.TabIndex = 1878
        Me.PNameSTColor14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor14, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visual" & _
        "izará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1216
        '
        Me.Label1216.AutoSize = True
        Me.Label1216.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1216.ForeColor = System.Drawing.Color.White
        Me.Label1216.Location = New System.Drawing.Point(518, 25)
        Me.Label1216.Name = "Label1216"
        Me.Label1216.Size = New System.Drawing.Size(75, 13)
        Me.Label1216.TabIndex = 1877
        Me.Label1216.Text = "Text Font / Size"
        '
        'PNameSfnt14
        '
        Me.PNameSfnt14.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt14.Image = My.Resources.Resources.font
        Me.PNameSfnt14.Location = New System.Drawing.Point(498, 24)
        Me.PNameSfnt14.Name = "PNameSfnt14"
        Me.PNameSfnt14.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt14.TabIndex = 1876
        Me.PNameSfnt14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt14, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se vis" & _
        "ualizará al frente.")
        '
        'AssignNameChk14
        '
        Me.AssignNameChk14.AutoSize = True
        Me.AssignNameChk14.FlatAppearance.BorderSize = 0
        Me.AssignNameChk14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk14.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk14.Location = New System.Drawing.Point(246, 22)
        Me.AssignNameChk14.Name = "AssignNameChk14"
        Me.AssignNameChk14.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk14.TabIndex = 1875
        Me.AssignNameChk14.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk14, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nomb" & _
        "re se verá al Frente en el Collage.")
        Me.AssignNameChk14.UseVisualStyleBackColor = True
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.White
        Me.Label313.Location = New System.Drawing.Point(6, 24)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(17, 13)
        Me.Label313.TabIndex = 1568
        Me.Label313.Text = "N:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.White
        Me.Label324.Location = New System.Drawing.Point(6, 93)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(17, 13)
        Me.Label324.TabIndex = 1557
        Me.Label324.Text = "Q:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.White
        Me.Label323.Location = New System.Drawing.Point(6, 47)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(17, 13)
        Me.Label323.TabIndex = 1555
        Me.Label323.Text = "O:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.White
        Me.Label322.Location = New System.Drawing.Point(6, 70)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(16, 13)
        Me.Label322.TabIndex = 1556
        Me.Label322.Text = "P:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.White
        Me.Label321.Location = New System.Drawing.Point(6, 116)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(16, 13)
        Me.Label321.TabIndex = 1558
        Me.Label321.Text = "R:"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.White
        Me.Label320.Location = New System.Drawing.Point(6, 138)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(15, 13)
        Me.Label320.TabIndex = 1559
        Me.Label320.Text = "S:"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.White
        Me.Label319.Location = New System.Drawing.Point(6, 161)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(14, 13)
        Me.Label319.TabIndex = 1560
        Me.Label319.Text = "T:"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.White
        Me.Label318.Location = New System.Drawing.Point(6, 184)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(17, 13)
        Me.Label318.TabIndex = 1561
        Me.Label318.Text = "U:"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.White
        Me.Label317.Location = New System.Drawing.Point(6, 208)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(16, 13)
        Me.Label317.TabIndex = 1562
        Me.Label317.Text = "V:"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.White
        Me.Label316.Location = New System.Drawing.Point(5, 230)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(20, 13)
        Me.Label316.TabIndex = 1563
        Me.Label316.Text = "W:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.White
        Me.Label315.Location = New System.Drawing.Point(6, 253)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(16, 13)
        Me.Label315.TabIndex = 1564
        Me.Label315.Text = "X:"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.White
        Me.Label314.Location = New System.Drawing.Point(6, 277)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(14, 13)
        Me.Label314.TabIndex = 1565
        Me.Label314.Text = "Y:"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.White
        Me.Label312.Location = New System.Drawing.Point(6, 299)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(15, 13)
        Me.Label312.TabIndex = 1567
        Me.Label312.Text = "Z:"
        '
        'listboxbtnT
        '
        Me.listboxbtnT.AllowDrop = True
        Me.listboxbtnT.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnT.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnT.Location = New System.Drawing.Point(24, 162)
        Me.listboxbtnT.Name = "listboxbtnT"
        Me.listboxbtnT.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnT.TabIndex = 1527
        Me.ToolTip2.SetToolTip(Me.listboxbtnT, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnT.UseVisualStyleBackColor = False
        '
        'listboxbtnU
        '
        Me.listboxbtnU.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnU.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnU.Location = New System.Drawing.Point(24, 185)
        Me.listboxbtnU.Name = "listboxbtnU"
        Me.listboxbtnU.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnU.TabIndex = 1528
        Me.ToolTip2.SetToolTip(Me.listboxbtnU, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnU.UseVisualStyleBackColor = False
        '
        'listboxbtnV
        '
        Me.listboxbtnV.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnV.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnV.Location = New System.Drawing.Point(24, 208)
        Me.listboxbtnV.Name = "listboxbtnV"
        Me.listboxbtnV.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnV.TabIndex = 1529
        Me.ToolTip2.SetToolTip(Me.listboxbtnV, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnV.UseVisualStyleBackColor = False
        '
        'listboxbtnW
        '
        Me.listboxbtnW.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnW.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnW.Location = New System.Drawing.Point(24, 231)
        Me.listboxbtnW.Name = "listboxbtnW"
        Me.listboxbtnW.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnW.TabIndex = 1530
        Me.ToolTip2.SetToolTip(Me.listboxbtnW, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnW.UseVisualStyleBackColor = False
        '
        'listboxbtnX
        '
        Me.listboxbtnX.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnX.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnX.Location = New System.Drawing.Point(24, 254)
        Me.listboxbtnX.Name = "listboxbtnX"
        Me.listboxbtnX.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnX.TabIndex = 1531
        Me.ToolTip2.SetToolTip(Me.listboxbtnX, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnX.UseVisualStyleBackColor = False
        '
        'listboxbtnY
        '
        Me.listboxbtnY.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnY.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnY.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnY.Location = New System.Drawing.Point(24, 277)
        Me.listboxbtnY.Name = "listboxbtnY"
        Me.listboxbtnY.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnY.TabIndex = 1532
        Me.ToolTip2.SetToolTip(Me.listboxbtnY, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnY.UseVisualStyleBackColor = False
        '
        'listboxbtnZ
        '
        Me.listboxbtnZ.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnZ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnZ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnZ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnZ.Location = New System.Drawing.Point(24, 300)
        Me.listboxbtnZ.Name = "listboxbtnZ"
        Me.listboxbtnZ.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnZ.TabIndex = 1533
        Me.ToolTip2.SetToolTip(Me.listboxbtnZ, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnZ.UseVisualStyleBackColor = False
        '
        'SoundsResetNZ
        '
        Me.SoundsResetNZ.BackColor = System.Drawing.Color.Red
        Me.SoundsResetNZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetNZ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetNZ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetNZ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetNZ.Location = New System.Drawing.Point(24, 340)
        Me.SoundsResetNZ.Name = "SoundsResetNZ"
        Me.SoundsResetNZ.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetNZ.TabIndex = 1534
        Me.ToolTip2.SetToolTip(Me.SoundsResetNZ, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selec" & _
        "ciones guardadas.")
        Me.SoundsResetNZ.UseVisualStyleBackColor = False
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.BackColor = System.Drawing.Color.Black
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label310.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label310.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.White
        Me.Label310.Location = New System.Drawing.Point(41, 340)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(110, 15)
        Me.Label310.TabIndex = 1535
        Me.Label310.Text = "Reset Column Sounds"
        '
        'listboxbtnN
        '
        Me.listboxbtnN.AllowDrop = True
        Me.listboxbtnN.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnN.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnN.Location = New System.Drawing.Point(24, 24)
        Me.listboxbtnN.Name = "listboxbtnN"
        Me.listboxbtnN.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnN.TabIndex = 1536
        Me.ToolTip2.SetToolTip(Me.listboxbtnN, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")
        Me.listboxbtnN.UseVisualStyleBackColor = False
        '
        'listboxbtnO
        '
        Me.listboxbtnO.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnO.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnO.Location = New System.Drawing.Point(24, 47)
        Me.listboxbtnO.Name = "listboxbtnO"
        Me.listboxbtnO.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnO.TabIndex = 1537
        Me.ToolTip2.SetToolTip(Me.listboxbtnO, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selecció" & _
        "n.")

    End Sub

End Class
