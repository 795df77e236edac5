Partial Class Menu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        CtextFont3.Name = "CtextFont3"
        CtextFont3.Size = New System.Drawing.Size(10, 8)
        CtextFont3.TabIndex = 1908
        ToolTip1.SetToolTip(CtextFont3, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo del Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextFont3.UseVisualStyleBackColor = False
        '
        'CtextColor3
        '
        CtextColor3.BackColor = System.Drawing.Color.Transparent
        CtextColor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextColor3.Cursor = System.Windows.Forms.Cursors.Hand
        CtextColor3.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextColor3.FlatAppearance.BorderSize = 0
        CtextColor3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextColor3.Image = My.Resources.Resources.palette
        CtextColor3.Location = New System.Drawing.Point(238, 40)
        CtextColor3.Name = "CtextColor3"
        CtextColor3.Size = New System.Drawing.Size(10, 8)
        CtextColor3.TabIndex = 1907
        ToolTip1.SetToolTip(CtextColor3, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextColor3.UseVisualStyleBackColor = False
        '
        'CtextFont8
        '
        CtextFont8.BackColor = System.Drawing.Color.Transparent
        CtextFont8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextFont8.Cursor = System.Windows.Forms.Cursors.Hand
        CtextFont8.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextFont8.FlatAppearance.BorderSize = 0
        CtextFont8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextFont8.Image = My.Resources.Resources.font
        CtextFont8.Location = New System.Drawing.Point(476, 40)
        CtextFont8.Name = "CtextFont8"
        CtextFont8.Size = New System.Drawing.Size(10, 8)
        CtextFont8.TabIndex = 1922
        ToolTip1.SetToolTip(CtextFont8, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo del Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextFont8.UseVisualStyleBackColor = False
        '
        'CtextColor8
        '
        CtextColor8.BackColor = System.Drawing.Color.Transparent
        CtextColor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextColor8.Cursor = System.Windows.Forms.Cursors.Hand
        CtextColor8.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextColor8.FlatAppearance.BorderSize = 0
        CtextColor8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextColor8.Image = My.Resources.Resources.palette
        CtextColor8.Location = New System.Drawing.Point(490, 40)
        CtextColor8.Name = "CtextColor8"
        CtextColor8.Size = New System.Drawing.Size(10, 8)
        CtextColor8.TabIndex = 1921
        ToolTip1.SetToolTip(CtextColor8, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextColor8.UseVisualStyleBackColor = False
        '
        'CtextFont7
        '
        CtextFont7.BackColor = System.Drawing.Color.Transparent
        CtextFont7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextFont7.Cursor = System.Windows.Forms.Cursors.Hand
        CtextFont7.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextFont7.FlatAppearance.BorderSize = 0
        CtextFont7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextFont7.Image = My.Resources.Resources.font
        CtextFont7.Location = New System.Drawing.Point(476, 20)
        CtextFont7.Name = "CtextFont7"
        CtextFont7.Size = New System.Drawing.Size(10, 8)
        CtextFont7.TabIndex = 1920
        ToolTip1.SetToolTip(CtextFont7, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo del Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextFont7.UseVisualStyleBackColor = False
        '
        'CtextColor7
        '
        CtextColor7.BackColor = System.Drawing.Color.Transparent
        CtextColor7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextColor7.Cursor = System.Windows.Forms.Cursors.Hand
        CtextColor7.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextColor7.FlatAppearance.BorderSize = 0
        CtextColor7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextColor7.Image = My.Resources.Resources.palette
        CtextColor7.Location = New System.Drawing.Point(490, 20)
        CtextColor7.Name = "CtextColor7"
        CtextColor7.Size = New System.Drawing.Size(10, 8)
        CtextColor7.TabIndex = 1919
        ToolTip1.SetToolTip(CtextColor7, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextColor7.UseVisualStyleBackColor = False
        '
        'CtextFont6
        '
        CtextFont6.BackColor = System.Drawing.Color.Transparent
        CtextFont6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextFont6.Cursor = System.Windows.Forms.Cursors.Hand
        CtextFont6.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextFont6.FlatAppearance.BorderSize = 0
        CtextFont6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextFont6.Image = My.Resources.Resources.font
        CtextFont6.Location = New System.Drawing.Point(379, 40)
        CtextFont6.Name = "CtextFont6"
        CtextFont6.Size = New System.Drawing.Size(10, 8)
        CtextFont6.TabIndex = 1918
        ToolTip1.SetToolTip(CtextFont6, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo del Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextFont6.UseVisualStyleBackColor = False
        '
        'CtextColor6
        '
        CtextColor6.BackColor = System.Drawing.Color.Transparent
        CtextColor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextColor6.Cursor = System.Windows.Forms.Cursors.Hand
        CtextColor6.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextColor6.FlatAppearance.BorderSize = 0
        CtextColor6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextColor6.Image = My.Resources.Resources.palette
        CtextColor6.Location = New System.Drawing.Point(393, 40)
        CtextColor6.Name = "CtextColor6"
        CtextColor6.Size = New System.Drawing.Size(10, 8)
        CtextColor6.TabIndex = 1917
        ToolTip1.SetToolTip(CtextColor6, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextColor6.UseVisualStyleBackColor = False
        '
        'CtextFont5
        '
        CtextFont5.BackColor = System.Drawing.Color.Transparent
        CtextFont5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextFont5.Cursor = System.Windows.Forms.Cursors.Hand
        CtextFont5.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextFont5.FlatAppearance.BorderSize = 0
        CtextFont5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextFont5.Image = My.Resources.Resources.font
        CtextFont5.Location = New System.Drawing.Point(379, 20)
        CtextFont5.Name = "CtextFont5"
        CtextFont5.Size = New System.Drawing.Size(10, 8)
        CtextFont5.TabIndex = 1916
        ToolTip1.SetToolTip(CtextFont5, "Change Text Font / Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo del Texto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y Su Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextFont5.UseVisualStyleBackColor = False
        '
        'CtextColor5
        '
        CtextColor5.BackColor = System.Drawing.Color.Transparent
        CtextColor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CtextColor5.Cursor = System.Windows.Forms.Cursors.Hand
        CtextColor5.FlatAppearance.BorderColor = System.Drawing.Color.White
        CtextColor5.FlatAppearance.BorderSize = 0
        CtextColor5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CtextColor5.Image = My.Resources.Resources.palette
        CtextColor5.Location = New System.Drawing.Point(393, 20)
        CtextColor5.Name = "CtextColor5"
        CtextColor5.Size = New System.Drawing.Size(10, 8)
        CtextColor5.TabIndex = 1915
        ToolTip1.SetToolTip(CtextColor5, "Change text color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CtextColor5.UseVisualStyleBackColor = False
        '
        'Ctext8
        '
        Ctext8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Ctext8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ctext8.Location = New System.Drawing.Point(415, 35)
        Ctext8.Multiline = True
        Ctext8.Name = "Ctext8"
        Ctext8.Size = New System.Drawing.Size(58, 18)
        Ctext8.TabIndex = 1914
        ToolTip1.SetToolTip(Ctext8, "Enter text for Text Box Option 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto Para el Encasillado 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Ctext7
        '
        Ctext7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Ctext7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ctext7.Location = New System.Drawing.Point(415, 14)
        Ctext7.Multiline = True
        Ctext7.Name = "Ctext7"
        Ctext7.Size = New System.Drawing.Size(58, 18)
        Ctext7.TabIndex = 1913
        ToolTip1.SetToolTip(Ctext7, "Enter text for Text Box Option 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto Para el Encasillado 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Ctext6
        '
        Ctext6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Ctext6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ctext6.Location = New System.Drawing.Point(318, 35)
        Ctext6.Multiline = True
        Ctext6.Name = "Ctext6"
        Ctext6.Size = New System.Drawing.Size(58, 18)
        Ctext6.TabIndex = 1912
        ToolTip1.SetToolTip(Ctext6, "Enter text for Text Box Option 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto Para el Encasillado 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Ctext5
        '
        Ctext5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Ctext5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ctext5.Location = New System.Drawing.Point(318, 14)
        Ctext5.Multiline = True
        Ctext5.Name = "Ctext5"
        Ctext5.Size = New System.Drawing.Size(58, 18)
        Ctext5.TabIndex = 1911
        ToolTip1.SetToolTip(Ctext5, "Enter text for Text Box Option 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Collage With Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto Para el Encasillado 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Texto del Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TimeLB
        '
        TimeLB.AutoSize = True
        TimeLB.BackColor = System.Drawing.Color.Black
        TimeLB.ForeColor = System.Drawing.Color.White
        TimeLB.Location = New System.Drawing.Point(435, 23)
        TimeLB.Name = "TimeLB"
        TimeLB.Size = New System.Drawing.Size(0, 13)
        TimeLB.TabIndex = 1901
        ToolTip1.SetToolTip(TimeLB, "Action activaded timer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acción activada de cronómetro.")
        '
        'StartFromVideo
        '
        StartFromVideo.AutoSize = True
        StartFromVideo.BackColor = System.Drawing.Color.Black
        StartFromVideo.FlatAppearance.BorderSize = 0
        StartFromVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        StartFromVideo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StartFromVideo.Location = New System.Drawing.Point(308, 12)
        StartFromVideo.Name = "StartFromVideo"
        StartFromVideo.Size = New System.Drawing.Size(191, 17)
        StartFromVideo.TabIndex = 1901
        StartFromVideo.Text = "Use Design Center Player Selections"
        ToolTip1.SetToolTip(StartFromVideo, resources.GetString("StartFromVideo.ToolTip"))
        StartFromVideo.UseVisualStyleBackColor = False
        '
        'PictureDrop
        '
        PictureDrop.AllowDrop = True
        PictureDrop.Anchor = System.Windows.Forms.AnchorStyles.None
        PictureDrop.BackColor = System.Drawing.SystemColors.ControlDarkDark
        PictureDrop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureDrop.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PictureDrop.FormattingEnabled = True
        PictureDrop.Location = New System.Drawing.Point(97, 9)
        PictureDrop.Name = "PictureDrop"
        PictureDrop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PictureDrop.Size = New System.Drawing.Size(410, 41)
        PictureDrop.TabIndex = 1628
        ToolTip1.SetToolTip(PictureDrop, "Drag and drop Picture selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre y Coloque Selecciones de Fotografias Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicSeladd1
        '
        PicSeladd1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSeladd1.FlatAppearance.BorderSize = 0
        PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSeladd1.Image = My.Resources.Resources.add
        PicSeladd1.Location = New System.Drawing.Point(6, 16)
        PicSeladd1.Name = "PicSeladd1"
        PicSeladd1.Size = New System.Drawing.Size(18, 18)
        PicSeladd1.TabIndex = 98
        ToolTip1.SetToolTip(PicSeladd1, "Add Pictures to Selected Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografias a Marcos de Fotografías  Seleccionados." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        PicSeladd1.UseVisualStyleBackColor = True
        '
        'FrameSelection
        '
        FrameSelection.Anchor = System.Windows.Forms.AnchorStyles.None
        FrameSelection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        FrameSelection.ForeColor = System.Drawing.Color.Maroon
        FrameSelection.Location = New System.Drawing.Point(68, 19)
        FrameSelection.MaxLength = 2
        FrameSelection.Name = "FrameSelection"
        FrameSelection.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        FrameSelection.Size = New System.Drawing.Size(20, 21)
        FrameSelection.TabIndex = 1676
        FrameSelection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(FrameSelection, resources.GetString("FrameSelection.ToolTip"))
        '
        'SwitchToMainP
        '
        SwitchToMainP.Anchor = System.Windows.Forms.AnchorStyles.None
        SwitchToMainP.BackColor = System.Drawing.Color.Black
        SwitchToMainP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SwitchToMainP.Cursor = System.Windows.Forms.Cursors.Hand
        SwitchToMainP.FlatAppearance.BorderSize = 0
        SwitchToMainP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SwitchToMainP.ForeColor = System.Drawing.Color.White
        SwitchToMainP.Image = My.Resources.Resources.cd
        SwitchToMainP.Location = New System.Drawing.Point(438, 18)
        SwitchToMainP.Name = "SwitchToMainP"
        SwitchToMainP.Size = New System.Drawing.Size(25, 25)
        SwitchToMainP.TabIndex = 1897
        ToolTip1.SetToolTip(SwitchToMainP, "Switch audio to the Main Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al sonido al Repdoductor Principal.")
        SwitchToMainP.UseVisualStyleBackColor = False
        '
        'SwitchToP1
        '
        SwitchToP1.Anchor = System.Windows.Forms.AnchorStyles.None
        SwitchToP1.BackColor = System.Drawing.Color.Black
        SwitchToP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SwitchToP1.Cursor = System.Windows.Forms.Cursors.Hand
        SwitchToP1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        SwitchToP1.FlatAppearance.BorderSize = 0
        SwitchToP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SwitchToP1.ForeColor = System.Drawing.Color.White
        SwitchToP1.Image = My.Resources.Resources.cd
        SwitchToP1.Location = New System.Drawing.Point(161, 17)
        SwitchToP1.Name = "SwitchToP1"
        SwitchToP1.Size = New System.Drawing.Size(25, 25)
        SwitchToP1.TabIndex = 1895
        SwitchToP1.Text = " "
        ToolTip1.SetToolTip(SwitchToP1, "Switch audio to Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al sonido al Repdoductor 1.")
        SwitchToP1.UseVisualStyleBackColor = False
        '
        'playergrpcontrls
        '
        playergrpcontrls.BackColor = System.Drawing.Color.Transparent
        playergrpcontrls.Controls.Add(ElimNateAllSelec)
        playergrpcontrls.Controls.Add(srchnum)
        playergrpcontrls.Controls.Add(RepeatCMPlayer)
        playergrpcontrls.Controls.Add(search)
        playergrpcontrls.Controls.Add(playselec)
        playergrpcontrls.Controls.Add(Go)
        playergrpcontrls.Controls.Add(saveplaylist1)
        playergrpcontrls.Controls.Add(openplaylist1)
        playergrpcontrls.Controls.Add(backselec1)
        playergrpcontrls.Controls.Add(stopselec)
        playergrpcontrls.Controls.Add(RepeatCB1)
        playergrpcontrls.Controls.Add(MuteCB1)
        playergrpcontrls.Controls.Add(fowardselec1)
        playergrpcontrls.Controls.Add(Seleclist)
        playergrpcontrls.Controls.Add(removeselec)
        playergrpcontrls.Controls.Add(Unpause)
        playergrpcontrls.Controls.Add(CheckBoxPly1AutVol)
        playergrpcontrls.Controls.Add(songsearcherup)
        playergrpcontrls.Controls.Add(SrchAutoPlay)
        playergrpcontrls.ForeColor = System.Drawing.Color.White
        playergrpcontrls.Location = New System.Drawing.Point(24, 10)
        playergrpcontrls.Name = "playergrpcontrls"
        playergrpcontrls.Size = New System.Drawing.Size(0, 0)
        playergrpcontrls.TabIndex = 1903
        playergrpcontrls.TabStop = False
        ToolTip1.SetToolTip(playergrpcontrls, "Controller Of Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controlador del Reproductor 1.")
        '
        'ElimNateAllSelec
        '
        ElimNateAllSelec.Cursor = System.Windows.Forms.Cursors.Hand
        ElimNateAllSelec.Image = My.Resources.Resources.delete
        ElimNateAllSelec.Location = New System.Drawing.Point(189, 46)
        ElimNateAllSelec.Name = "ElimNateAllSelec"
        ElimNateAllSelec.Size = New System.Drawing.Size(16, 16)
        ElimNateAllSelec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        ElimNateAllSelec.TabIndex = 1247
        ElimNateAllSelec.TabStop = False
        '
        'srchnum
        '
        srchnum.BackColor = System.Drawing.Color.Khaki
        srchnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        srchnum.Location = New System.Drawing.Point(124, 44)
        srchnum.Name = "srchnum"
        srchnum.Size = New System.Drawing.Size(36, 21)
        srchnum.TabIndex = 1246
        '
        'RepeatCMPlayer
        '
        RepeatCMPlayer.Cursor = System.Windows.Forms.Cursors.Hand
        RepeatCMPlayer.Image = My.Resources.Resources.control_repeat
        RepeatCMPlayer.Location = New System.Drawing.Point(207, 15)
        RepeatCMPlayer.Name = "RepeatCMPlayer"
        RepeatCMPlayer.Size = New System.Drawing.Size(16, 16)
        RepeatCMPlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        RepeatCMPlayer.TabIndex = 1209
        RepeatCMPlayer.TabStop = False
        '
        'search
        '
        search.BackColor = System.Drawing.Color.Peru
        search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        search.Location = New System.Drawing.Point(17, 44)
        search.Name = "search"
        search.Size = New System.Drawing.Size(100, 21)
        search.TabIndex = 1246
        '
        'playselec
        '
        playselec.Cursor = System.Windows.Forms.Cursors.Hand
        playselec.Image = My.Resources.Resources.control_play
        playselec.Location = New System.Drawing.Point(115, 15)
        playselec.Name = "playselec"
        playselec.Size = New System.Drawing.Size(16, 16)
        playselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        playselec.TabIndex = 428
        playselec.TabStop = False
        ToolTip1.SetToolTip(playselec, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha el Reproductor.")
        '
        'Go
        '
        Go.BackColor = System.Drawing.Color.Transparent
        Go.BackgroundImage = My.Resources.Resources.hand_point
        Go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Go.Cursor = System.Windows.Forms.Cursors.Hand
        Go.FlatAppearance.BorderSize = 0
        Go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Go.Location = New System.Drawing.Point(5, 49)
        Go.Name = "Go"
        Go.Size = New System.Drawing.Size(10, 11)
        Go.TabIndex = 1237
        Go.UseVisualStyleBackColor = False
        '
        'saveplaylist1
        '
        saveplaylist1.BackColor = System.Drawing.Color.Transparent
        saveplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        saveplaylist1.Image = My.Resources.Resources.drive_disk
        saveplaylist1.Location = New System.Drawing.Point(161, 15)
        saveplaylist1.Name = "saveplaylist1"
        saveplaylist1.Size = New System.Drawing.Size(16, 16)
        saveplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        saveplaylist1.TabIndex = 1207
        saveplaylist1.TabStop = False
        ToolTip1.SetToolTip(saveplaylist1, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el Listado Selecciones.")
        '
        'openplaylist1
        '
        openplaylist1.BackColor = System.Drawing.Color.Transparent
        openplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        openplaylist1.Image = My.Resources.Resources.folder_open
        openplaylist1.Location = New System.Drawing.Point(28, 15)
        openplaylist1.Name = "openplaylist1"
        openplaylist1.Size = New System.Drawing.Size(16, 16)
        openplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        openplaylist1.TabIndex = 1208
        openplaylist1.TabStop = False
        ToolTip1.SetToolTip(openplaylist1, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Listados de Selecciones.")
        '
        'backselec1
        '
        backselec1.Cursor = System.Windows.Forms.Cursors.Hand
        backselec1.Image = My.Resources.Resources.control_rewind
        backselec1.Location = New System.Drawing.Point(92, 15)
        backselec1.Name = "backselec1"
        backselec1.Size = New System.Drawing.Size(16, 16)
        backselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        backselec1.TabIndex = 1193
        backselec1.TabStop = False
        ToolTip1.SetToolTip(backselec1, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Previa.")
        '
        'stopselec
        '
        stopselec.Cursor = System.Windows.Forms.Cursors.Hand
        stopselec.Image = My.Resources.Resources.control_stop
        stopselec.Location = New System.Drawing.Point(70, 15)
        stopselec.Name = "stopselec"
        stopselec.Size = New System.Drawing.Size(16, 16)
        stopselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        stopselec.TabIndex = 430
        stopselec.TabStop = False
        ToolTip1.SetToolTip(stopselec, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'RepeatCB1
        '
        RepeatCB1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        RepeatCB1.AutoSize = True
        RepeatCB1.BackColor = System.Drawing.Color.Black
        RepeatCB1.FlatAppearance.BorderSize = 0
        RepeatCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        RepeatCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RepeatCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RepeatCB1.ForeColor = System.Drawing.Color.White
        RepeatCB1.Location = New System.Drawing.Point(-55, -56)
        RepeatCB1.Name = "RepeatCB1"
        RepeatCB1.Size = New System.Drawing.Size(99, 15)
        RepeatCB1.TabIndex = 435
        RepeatCB1.Text = "Repeat all selections"
        RepeatCB1.UseVisualStyleBackColor = False
        '
        'MuteCB1
        '
        MuteCB1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        MuteCB1.AutoSize = True
        MuteCB1.BackColor = System.Drawing.Color.Black
        MuteCB1.FlatAppearance.BorderSize = 0
        MuteCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        MuteCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MuteCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MuteCB1.ForeColor = System.Drawing.Color.White
        MuteCB1.Location = New System.Drawing.Point(-55, -77)
        MuteCB1.Name = "MuteCB1"
        MuteCB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MuteCB1.Size = New System.Drawing.Size(79, 15)
        MuteCB1.TabIndex = 1003
        MuteCB1.Text = "Mute Selection"
        MuteCB1.UseVisualStyleBackColor = False
        '
        'fowardselec1
        '
        fowardselec1.Cursor = System.Windows.Forms.Cursors.Hand
        fowardselec1.Image = My.Resources.Resources.control_fastforward
        fowardselec1.Location = New System.Drawing.Point(138, 15)
        fowardselec1.Name = "fowardselec1"
        fowardselec1.Size = New System.Drawing.Size(16, 16)
        fowardselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        fowardselec1.TabIndex = 1192
        fowardselec1.TabStop = False
        ToolTip1.SetToolTip(fowardselec1, "Forward to next selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una Selección.")
        '
        'Seleclist
        '
        Seleclist.BackColor = System.Drawing.Color.Transparent
        Seleclist.Cursor = System.Windows.Forms.Cursors.Hand
        Seleclist.Image = My.Resources.Resources.application_add
        Seleclist.Location = New System.Drawing.Point(7, 15)
        Seleclist.Name = "Seleclist"
        Seleclist.Size = New System.Drawing.Size(16, 16)
        Seleclist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Seleclist.TabIndex = 427
        Seleclist.TabStop = False
        ToolTip1.SetToolTip(Seleclist, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Selecciones.")
        '
        'removeselec
        '
        removeselec.Cursor = System.Windows.Forms.Cursors.Hand
        removeselec.Image = My.Resources.Resources.application_delete
        removeselec.Location = New System.Drawing.Point(184, 15)
        removeselec.Name = "removeselec"
        removeselec.Size = New System.Drawing.Size(16, 16)
        removeselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        removeselec.TabIndex = 429
        removeselec.TabStop = False
        ToolTip1.SetToolTip(removeselec, "Remove a selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una Selección.")
        '
        'Unpause
        '
        Unpause.Cursor = System.Windows.Forms.Cursors.Hand
        Unpause.Image = My.Resources.Resources.control_pause
        Unpause.Location = New System.Drawing.Point(49, 15)
        Unpause.Name = "Unpause"
        Unpause.Size = New System.Drawing.Size(16, 16)
        Unpause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Unpause.TabIndex = 1211
        Unpause.TabStop = False
        '
        'CheckBoxPly1AutVol
        '
        CheckBoxPly1AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        CheckBoxPly1AutVol.AutoSize = True
        CheckBoxPly1AutVol.BackColor = System.Drawing.Color.Black
        CheckBoxPly1AutVol.FlatAppearance.BorderSize = 0
        CheckBoxPly1AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        CheckBoxPly1AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBoxPly1AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxPly1AutVol.ForeColor = System.Drawing.Color.White
        CheckBoxPly1AutVol.Location = New System.Drawing.Point(-55, -35)
        CheckBoxPly1AutVol.Name = "CheckBoxPly1AutVol"
        CheckBoxPly1AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBoxPly1AutVol.Size = New System.Drawing.Size(120, 15)
        CheckBoxPly1AutVol.TabIndex = 1184
        CheckBoxPly1AutVol.Text = "Automatic Volume Control"
        CheckBoxPly1AutVol.UseVisualStyleBackColor = False
        '
        'songsearcherup
        '
        songsearcherup.Cursor = System.Windows.Forms.Cursors.Hand
        songsearcherup.Image = My.Resources.Resources.application_get
        songsearcherup.Location = New System.Drawing.Point(98, 153)
        songsearcherup.Name = "songsearcherup"
        songsearcherup.Size = New System.Drawing.Size(16, 16)
        songsearcherup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        songsearcherup.TabIndex = 1238
        songsearcherup.TabStop = False
        '
        'SrchAutoPlay
        '
        SrchAutoPlay.Anchor = System.Windows.Forms.AnchorStyles.None
        SrchAutoPlay.AutoSize = True
        SrchAutoPlay.BackColor = System.Drawing.Color.Black
        SrchAutoPlay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        SrchAutoPlay.FlatAppearance.BorderSize = 0
        SrchAutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SrchAutoPlay.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SrchAutoPlay.ForeColor = System.Drawing.Color.White
        SrchAutoPlay.Location = New System.Drawing.Point(63, -26)
        SrchAutoPlay.Name = "SrchAutoPlay"
        SrchAutoPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        SrchAutoPlay.Size = New System.Drawing.Size(12, 11)
        SrchAutoPlay.TabIndex = 1244
        SrchAutoPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SrchAutoPlay.UseVisualStyleBackColor = False
        '
        'ViewHideMainPlayer
        '
        ViewHideMainPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        ViewHideMainPlayer.AutoSize = True
        ViewHideMainPlayer.BackColor = System.Drawing.Color.Black
        ViewHideMainPlayer.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        ViewHideMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ViewHideMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ViewHideMainPlayer.ForeColor = System.Drawing.Color.DarkKhaki
        ViewHideMainPlayer.Location = New System.Drawing.Point(6, 11)
        ViewHideMainPlayer.Name = "ViewHideMainPlayer"
        ViewHideMainPlayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        ViewHideMainPlayer.Size = New System.Drawing.Size(62, 17)
        ViewHideMainPlayer.TabIndex = 1908
        ViewHideMainPlayer.Text = "MPlayer"
        ToolTip1.SetToolTip(ViewHideMainPlayer, "Extend to the Main Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extender al Reproductor General. ")
        ViewHideMainPlayer.UseVisualStyleBackColor = False
        '
        'ScreenPlayerCall
        '
        ScreenPlayerCall.Anchor = System.Windows.Forms.AnchorStyles.Left
        ScreenPlayerCall.AutoSize = True
        ScreenPlayerCall.BackColor = System.Drawing.Color.Black
        ScreenPlayerCall.FlatAppearance.BorderSize = 0
        ScreenPlayerCall.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        ScreenPlayerCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ScreenPlayerCall.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ScreenPlayerCall.ForeColor = System.Drawing.Color.DarkKhaki
        ScreenPlayerCall.Location = New System.Drawing.Point(70, 7)
        ScreenPlayerCall.Name = "ScreenPlayerCall"
        ScreenPlayerCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenPlayerCall.Size = New System.Drawing.Size(40, 17)
        ScreenPlayerCall.TabIndex = 1909
        ScreenPlayerCall.Text = "SCR"
        ToolTip1.SetToolTip(ScreenPlayerCall, "Extend to the External Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extender a la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        ScreenPlayerCall.UseVisualStyleBackColor = False
        '
        'ExtToVidCollageChk
        '
        ExtToVidCollageChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        ExtToVidCollageChk.AutoSize = True
        ExtToVidCollageChk.BackColor = System.Drawing.Color.Black
        ExtToVidCollageChk.FlatAppearance.BorderSize = 0
        ExtToVidCollageChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        ExtToVidCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ExtToVidCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExtToVidCollageChk.ForeColor = System.Drawing.Color.DarkKhaki
        ExtToVidCollageChk.Location = New System.Drawing.Point(113, 4)
        ExtToVidCollageChk.Name = "ExtToVidCollageChk"
        ExtToVidCollageChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        ExtToVidCollageChk.Size = New System.Drawing.Size(56, 17)
        ExtToVidCollageChk.TabIndex = 1910
        ExtToVidCollageChk.Text = "CVideo"
        ToolTip1.SetToolTip(ExtToVidCollageChk, "Extend to the Collage With Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extender al Collage con Video. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        ExtToVidCollageChk.UseVisualStyleBackColor = False
        '
        'ReduceGroupFld
        '
        ReduceGroupFld.Anchor = System.Windows.Forms.AnchorStyles.None
        ReduceGroupFld.BackColor = System.Drawing.Color.Transparent
        ReduceGroupFld.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        ReduceGroupFld.Cursor = System.Windows.Forms.Cursors.Hand
        ReduceGroupFld.FlatAppearance.BorderSize = 0
        ReduceGroupFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ReduceGroupFld.ForeColor = System.Drawing.Color.Black
        ReduceGroupFld.Image = My.Resources.Resources.arrow_left
        ReduceGroupFld.Location = New System.Drawing.Point(-19, 3)
        ReduceGroupFld.Name = "ReduceGroupFld"
        ReduceGroupFld.Size = New System.Drawing.Size(12, 16)
        ReduceGroupFld.TabIndex = 1911
        ToolTip1.SetToolTip(ReduceGroupFld, "View the Screens Extender Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones de Extenciones a Pantallas.")
        ReduceGroupFld.UseVisualStyleBackColor = False
        '
        'backselec2
        '
        backselec2.BackColor = System.Drawing.Color.Transparent
        backselec2.Cursor = System.Windows.Forms.Cursors.Hand
        backselec2.Image = My.Resources.Resources.control_rewind
        backselec2.Location = New System.Drawing.Point(76, 15)
        backselec2.Name = "backselec2"
        backselec2.Size = New System.Drawing.Size(16, 16)
        backselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        backselec2.TabIndex = 1195
        backselec2.TabStop = False
        ToolTip1.SetToolTip(backselec2, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Previa.")
        '
        'Seleclist2
        '
        Seleclist2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Seleclist2.Cursor = System.Windows.Forms.Cursors.Hand
        Seleclist2.Image = My.Resources.Resources.application_add
        Seleclist2.Location = New System.Drawing.Point(-178, 15)
        Seleclist2.Name = "Seleclist2"
        Seleclist2.Size = New System.Drawing.Size(16, 16)
        Seleclist2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Seleclist2.TabIndex = 431
        Seleclist2.TabStop = False
        ToolTip1.SetToolTip(Seleclist2, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'stopselec2
        '
        stopselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        stopselec2.Cursor = System.Windows.Forms.Cursors.Hand
        stopselec2.Image = My.Resources.Resources.control_stop
        stopselec2.Location = New System.Drawing.Point(-133, 15)
        stopselec2.Name = "stopselec2"
        stopselec2.Size = New System.Drawing.Size(16, 16)
        stopselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        stopselec2.TabIndex = 434
        stopselec2.TabStop = False
        ToolTip1.SetToolTip(stopselec2, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'removeselec2
        '
        removeselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        removeselec2.Cursor = System.Windows.Forms.Cursors.Hand
        removeselec2.Image = My.Resources.Resources.application_delete
        removeselec2.Location = New System.Drawing.Point(-18, 15)
        removeselec2.Name = "removeselec2"
        removeselec2.Size = New System.Drawing.Size(16, 16)
        removeselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        removeselec2.TabIndex = 433
        removeselec2.TabStop = False
        ToolTip1.SetToolTip(removeselec2, "Remove a selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una Selección.")
        '
        'fowardselec2
        '
        fowardselec2.BackColor = System.Drawing.Color.Transparent
        fowardselec2.Cursor = System.Windows.Forms.Cursors.Hand
        fowardselec2.Image = My.Resources.Resources.control_fastforward
        fowardselec2.Location = New System.Drawing.Point(122, 15)
        fowardselec2.Name = "fowardselec2"
        fowardselec2.Size = New System.Drawing.Size(16, 16)
        fowardselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        fowardselec2.TabIndex = 1194
        fowardselec2.TabStop = False
        ToolTip1.SetToolTip(fowardselec2, "Forward to next selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una Selección.")
        '
        'playselec2
        '
        playselec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        playselec2.Cursor = System.Windows.Forms.Cursors.Hand
        playselec2.Image = My.Resources.Resources.control_play
        playselec2.Location = New System.Drawing.Point(-87, 15)
        playselec2.Name = "playselec2"
        playselec2.Size = New System.Drawing.Size(16, 16)
        playselec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        playselec2.TabIndex = 432
        playselec2.TabStop = False
        ToolTip1.SetToolTip(playselec2, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha el Reproductor.")
        '
        'NormalGrouper
        '
        NormalGrouper.BackColor = System.Drawing.Color.Transparent
        NormalGrouper.Cursor = System.Windows.Forms.Cursors.Hand
        NormalGrouper.Image = My.Resources.Resources.arrow_right
        NormalGrouper.Location = New System.Drawing.Point(54, 32)
        NormalGrouper.Name = "NormalGrouper"
        NormalGrouper.Size = New System.Drawing.Size(16, 16)
        NormalGrouper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        NormalGrouper.TabIndex = 1907
        NormalGrouper.TabStop = False
        ToolTip1.SetToolTip(NormalGrouper, "View Control Menu Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones del Control del Menú.")
        '
        'ReduceGrpFld2
        '
        ReduceGrpFld2.Anchor = System.Windows.Forms.AnchorStyles.None
        ReduceGrpFld2.BackColor = System.Drawing.Color.Transparent
        ReduceGrpFld2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        ReduceGrpFld2.Cursor = System.Windows.Forms.Cursors.Hand
        ReduceGrpFld2.FlatAppearance.BorderSize = 0
        ReduceGrpFld2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ReduceGrpFld2.ForeColor = System.Drawing.Color.Black
        ReduceGrpFld2.Image = My.Resources.Resources.arrow_left
        ReduceGrpFld2.Location = New System.Drawing.Point(2, 5)
        ReduceGrpFld2.Name = "ReduceGrpFld2"
        ReduceGrpFld2.Size = New System.Drawing.Size(12, 16)
        ReduceGrpFld2.TabIndex = 1913
        ToolTip1.SetToolTip(ReduceGrpFld2, "View the Screens Extender Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones de Extenciones a Pantallas.")
        ReduceGrpFld2.UseVisualStyleBackColor = False
        '
        'NormalGrouper2
        '
        NormalGrouper2.BackColor = System.Drawing.Color.Transparent
        NormalGrouper2.Cursor = System.Windows.Forms.Cursors.Hand
        NormalGrouper2.Image = My.Resources.Resources.arrow_right
        NormalGrouper2.Location = New System.Drawing.Point(36, 16)
        NormalGrouper2.Name = "NormalGrouper2"
        NormalGrouper2.Size = New System.Drawing.Size(16, 16)
        NormalGrouper2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        NormalGrouper2.TabIndex = 1914
        NormalGrouper2.TabStop = False
        ToolTip1.SetToolTip(NormalGrouper2, "View Control Menu Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones del Control del Menú.")
        '
        'ActvRandomMP
        '
        ActvRandomMP.Anchor = System.Windows.Forms.AnchorStyles.Left
        ActvRandomMP.AutoSize = True
        ActvRandomMP.BackColor = System.Drawing.Color.Black
        ActvRandomMP.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        ActvRandomMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ActvRandomMP.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ActvRandomMP.ForeColor = System.Drawing.Color.DarkKhaki
        ActvRandomMP.Location = New System.Drawing.Point(6, -8)
        ActvRandomMP.Name = "ActvRandomMP"
        ActvRandomMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        ActvRandomMP.Size = New System.Drawing.Size(150, 17)
        ActvRandomMP.TabIndex = 1915
        ActvRandomMP.Text = "Activate random selections"
        ToolTip1.SetToolTip(ActvRandomMP, "Activate random selections on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Selecciones al azar en el Reproductor 1.")
        ActvRandomMP.UseVisualStyleBackColor = False
        '
        'RandmMPSelChk
        '
        RandmMPSelChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        RandmMPSelChk.AutoSize = True
        RandmMPSelChk.BackColor = System.Drawing.Color.Black
        RandmMPSelChk.FlatAppearance.BorderSize = 0
        RandmMPSelChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        RandmMPSelChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RandmMPSelChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RandmMPSelChk.ForeColor = System.Drawing.Color.DarkKhaki
        RandmMPSelChk.Location = New System.Drawing.Point(93, 15)
        RandmMPSelChk.Name = "RandmMPSelChk"
        RandmMPSelChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        RandmMPSelChk.Size = New System.Drawing.Size(77, 17)
        RandmMPSelChk.TabIndex = 1916
        RandmMPSelChk.Text = "MPRandom"
        ToolTip1.SetToolTip(RandmMPSelChk, "Activate random selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Selecciones al azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        RandmMPSelChk.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.Color.Black
        TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage3.Controls.Add(rlab2)
        TabPage3.Controls.Add(rlab1)
        TabPage3.Controls.Add(addBgndChange)
        TabPage3.Controls.Add(RdomPresentations)
        TabPage3.Controls.Add(ExtendToPictures)
        TabPage3.Controls.Add(StartFromVideo)
        TabPage3.Controls.Add(Label1)
        TabPage3.Controls.Add(OpenFrontPresentation)
        TabPage3.ForeColor = System.Drawing.Color.White
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(517, 63)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Presentation Slide Options / Random Creations "
        ToolTip1.SetToolTip(TabPage3, "Pantalla de Presentación Inicial.")
        '
        'rlab2
        '
        rlab2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rlab2.Location = New System.Drawing.Point(32, 45)
        rlab2.Name = "rlab2"
        rlab2.Size = New System.Drawing.Size(35, 17)
        rlab2.TabIndex = 1907
        rlab2.Visible = False
        '
        'rlab1
        '
        rlab1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rlab1.Location = New System.Drawing.Point(90, 45)
        rlab1.Name = "rlab1"
        rlab1.Size = New System.Drawing.Size(35, 17)
        rlab1.TabIndex = 1906
        rlab1.Visible = False
        '
        'addBgndChange
        '
        addBgndChange.AutoSize = True
        addBgndChange.BackColor = System.Drawing.Color.Black
        addBgndChange.FlatAppearance.BorderSize = 0
        addBgndChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        addBgndChange.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        addBgndChange.Location = New System.Drawing.Point(151, 31)
        addBgndChange.Name = "addBgndChange"
        addBgndChange.Size = New System.Drawing.Size(140, 17)
        addBgndChange.TabIndex = 1904
        addBgndChange.Text = "Slide Background Change"
        ToolTip1.SetToolTip(addBgndChange, "Activate Background Slide Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar cambio de la fotografía del Trasfondo.")
        addBgndChange.UseVisualStyleBackColor = False
        '
        'RdomPresentations
        '
        RdomPresentations.AutoSize = True
        RdomPresentations.BackColor = System.Drawing.Color.Black
        RdomPresentations.FlatAppearance.BorderSize = 0
        RdomPresentations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RdomPresentations.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RdomPresentations.Location = New System.Drawing.Point(151, 12)
        RdomPresentations.Name = "RdomPresentations"
        RdomPresentations.Size = New System.Drawing.Size(149, 17)
        RdomPresentations.TabIndex = 1903
        RdomPresentations.Text = "Picture Random Templates"
        ToolTip1.SetToolTip(RdomPresentations, "Load Random Templates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger Plantillas diferentes al azar.")
        RdomPresentations.UseVisualStyleBackColor = False
        '
        'ExtendToPictures
        '
        ExtendToPictures.AutoSize = True
        ExtendToPictures.BackColor = System.Drawing.Color.Black
        ExtendToPictures.FlatAppearance.BorderSize = 0
        ExtendToPictures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ExtendToPictures.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExtendToPictures.Location = New System.Drawing.Point(308, 31)
        ExtendToPictures.Name = "ExtendToPictures"
        ExtendToPictures.Size = New System.Drawing.Size(179, 17)
        ExtendToPictures.TabIndex = 1902
        ExtendToPictures.Text = "Extend Audio Controls to Pictures"
        ToolTip1.SetToolTip(ExtendToPictures, "Extend Controls of The Main Player, Player 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extender los Controles" +
        " del Reprocutor General y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Reproductor 1 a las fotografías.")
        ExtendToPictures.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label1.Location = New System.Drawing.Point(34, 16)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(95, 28)
        Label1.TabIndex = 1897
        Label1.Text = "Add a Background" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presentation Slide"
        '
        'TabPage1
        '
        TabPage1.BackColor = System.Drawing.Color.Black
        TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage1.Controls.Add(GroupBox1)
        TabPage1.ForeColor = System.Drawing.Color.White
        TabPage1.Location = New System.Drawing.Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(517, 63)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Collage Automation Options I."
        ToolTip1.SetToolTip(TabPage1, "Opciones de Automatización I")
        '
        'GroupBox1
        '
        GroupBox1.BackColor = System.Drawing.Color.Transparent
        GroupBox1.Controls.Add(SelecMusicCol)
        GroupBox1.Controls.Add(CollageIII)
        GroupBox1.Controls.Add(YouCreateCol)
        GroupBox1.Controls.Add(VideosCollageLoad)
        GroupBox1.Controls.Add(CollagePatterns)
        GroupBox1.Controls.Add(CollageWweb)
        GroupBox1.Controls.Add(CollageWVideo)
        GroupBox1.Controls.Add(CollageII)
        GroupBox1.Controls.Add(CollageI)
        GroupBox1.Location = New System.Drawing.Point(5, 2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(506, 50)
        GroupBox1.TabIndex = 1891
        GroupBox1.TabStop = False
        '
        'SelecMusicCol
        '
        SelecMusicCol.AutoSize = True
        SelecMusicCol.BackColor = System.Drawing.Color.Black
        SelecMusicCol.FlatAppearance.BorderSize = 0
        SelecMusicCol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
