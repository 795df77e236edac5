Option Compare Text

Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart53()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        '
        'InfoPic6
        '
        Me.InfoPic6.Location = New System.Drawing.Point(550, 535)
        Me.InfoPic6.Name = "InfoPic6"
        Me.InfoPic6.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic6.TabIndex = 1472
        Me.InfoPic6.TabStop = False
        '
        'InfoPic5
        '
        Me.InfoPic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic5.Location = New System.Drawing.Point(501, 535)
        Me.InfoPic5.Name = "InfoPic5"
        Me.InfoPic5.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic5.TabIndex = 1471
        Me.InfoPic5.TabStop = False
        '
        'InfoPic4
        '
        Me.InfoPic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic4.Location = New System.Drawing.Point(452, 535)
        Me.InfoPic4.Name = "InfoPic4"
        Me.InfoPic4.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic4.TabIndex = 1470
        Me.InfoPic4.TabStop = False
        '
        'InfoPic3
        '
        Me.InfoPic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic3.Location = New System.Drawing.Point(404, 535)
        Me.InfoPic3.Name = "InfoPic3"
        Me.InfoPic3.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic3.TabIndex = 1469
        Me.InfoPic3.TabStop = False
        '
        'InfoPic2
        '
        Me.InfoPic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic2.Location = New System.Drawing.Point(356, 535)
        Me.InfoPic2.Name = "InfoPic2"
        Me.InfoPic2.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic2.TabIndex = 1468
        Me.InfoPic2.TabStop = False
        '
        'InfoPic1
        '
        Me.InfoPic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic1.Location = New System.Drawing.Point(307, 535)
        Me.InfoPic1.Name = "InfoPic1"
        Me.InfoPic1.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic1.TabIndex = 1467
        Me.InfoPic1.TabStop = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.GreenYellow
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(32, 548)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(22, 23)
        Me.Button35.TabIndex = 1258
        Me.Button35.Text = "Pattern 4 / Patrón 4"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'randomlb
        '
        Me.randomlb.AutoSize = True
        Me.randomlb.BackColor = System.Drawing.Color.Transparent
        Me.randomlb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.randomlb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.randomlb.ForeColor = System.Drawing.Color.White
        Me.randomlb.Location = New System.Drawing.Point(8, 516)
        Me.randomlb.Name = "randomlb"
        Me.randomlb.Size = New System.Drawing.Size(102, 26)
        Me.randomlb.TabIndex = 1455
        Me.randomlb.Text = "Random Selection 1:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Alazar 1:"
        Me.randomlb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label82.Location = New System.Drawing.Point(307, 514)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(276, 15)
        Me.Label82.TabIndex = 1454
        Me.Label82.Text = "The current Photos running are / Las Fotos corriendo son:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = My.Resources.Resources.sport_golf
        Me.PictureBox6.Location = New System.Drawing.Point(136, 550)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 1251
        Me.PictureBox6.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.sport_golf
        Me.PictureBox2.Location = New System.Drawing.Point(56, 549)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1250
        Me.PictureBox2.TabStop = False
        '
        'randomnum2
        '
        Me.randomnum2.Location = New System.Drawing.Point(249, 519)
        Me.randomnum2.Name = "randomnum2"
        Me.randomnum2.Size = New System.Drawing.Size(16, 20)
        Me.randomnum2.TabIndex = 1245
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(171, 548)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(66, 26)
        Me.Label100.TabIndex = 1238
        Me.Label100.Text = "Vbs Function" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Funcion VBS"
        '
        'Pattern4
        '
        Me.Pattern4.BackColor = System.Drawing.Color.GreenYellow
        Me.Pattern4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pattern4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pattern4.ForeColor = System.Drawing.Color.Black
        Me.Pattern4.Location = New System.Drawing.Point(110, 549)
        Me.Pattern4.Name = "Pattern4"
        Me.Pattern4.Size = New System.Drawing.Size(22, 23)
        Me.Pattern4.TabIndex = 1230
        Me.Pattern4.Text = "Pattern 4 / Patrón 4"
        Me.Pattern4.UseVisualStyleBackColor = False
        '
        'Pattern2
        '
        Me.Pattern2.BackColor = System.Drawing.Color.GreenYellow
        Me.Pattern2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pattern2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pattern2.ForeColor = System.Drawing.Color.Black
        Me.Pattern2.Location = New System.Drawing.Point(90, 549)
        Me.Pattern2.Name = "Pattern2"
        Me.Pattern2.Size = New System.Drawing.Size(20, 23)
        Me.Pattern2.TabIndex = 1228
        Me.Pattern2.Text = "Pattern 2 / Patrón 2"
        Me.Pattern2.UseVisualStyleBackColor = False
        '
        'randomnum
        '
        Me.randomnum.Location = New System.Drawing.Point(115, 520)
        Me.randomnum.Name = "randomnum"
        Me.randomnum.Size = New System.Drawing.Size(16, 20)
        Me.randomnum.TabIndex = 1207
        '
        'Pattern1
        '
        Me.Pattern1.BackColor = System.Drawing.Color.GreenYellow
        Me.Pattern1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pattern1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pattern1.ForeColor = System.Drawing.Color.Black
        Me.Pattern1.Location = New System.Drawing.Point(10, 548)
        Me.Pattern1.Name = "Pattern1"
        Me.Pattern1.Size = New System.Drawing.Size(20, 23)
        Me.Pattern1.TabIndex = 1190
        Me.Pattern1.Text = "Pattern 1 / Patrón 1"
        Me.Pattern1.UseVisualStyleBackColor = False
        '
        'VbsFunction
        '
        Me.VbsFunction.BackColor = System.Drawing.Color.Black
        Me.VbsFunction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VbsFunction.Image = My.Resources.Resources.add
        Me.VbsFunction.Location = New System.Drawing.Point(244, 549)
        Me.VbsFunction.Name = "VbsFunction"
        Me.VbsFunction.Size = New System.Drawing.Size(16, 16)
        Me.VbsFunction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VbsFunction.TabIndex = 1222
        Me.VbsFunction.TabStop = False
        '
        'TIup
        '
        Me.TIup.BackColor = System.Drawing.Color.Transparent
        Me.TIup.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.TIup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TIup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TIup.Image = My.Resources.Resources.application_get
        Me.TIup.Location = New System.Drawing.Point(421, -4)
        Me.TIup.Name = "TIup"
        Me.TIup.Size = New System.Drawing.Size(0, 0)
        Me.TIup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TIup.TabIndex = 1521
        Me.TIup.TabStop = False
        Me.TIup.Visible = False
        '
        'OptionsFillOptionsPanel
        '
        Me.OptionsFillOptionsPanel.BackColor = System.Drawing.Color.Black
        Me.OptionsFillOptionsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OptionsFillOptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsFillOptionsPanel.Controls.Add(Me.djfakeListBox1)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.CompterDoPanel)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.PhotoFindListBox)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.TabControl1)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.OptionsFillClosebtn2)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.OptionsFillClosebtn)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.OptionsFpanelreOpen)
        Me.OptionsFillOptionsPanel.Controls.Add(Me.OptionsFpanelreducer)
        Me.OptionsFillOptionsPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.OptionsFillOptionsPanel.Location = New System.Drawing.Point(0, 25)
        Me.OptionsFillOptionsPanel.Name = "OptionsFillOptionsPanel"
        Me.OptionsFillOptionsPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionsFillOptionsPanel.Size = New System.Drawing.Size(0, 605)
        Me.OptionsFillOptionsPanel.TabIndex = 1499
        Me.ToolTip2.SetToolTip(Me.OptionsFillOptionsPanel, "Application Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones " & _
                "en Aplicaciones.")
        Me.OptionsFillOptionsPanel.Visible = False
        '
        'djfakeListBox1
        '
        Me.djfakeListBox1.AccessibleDescription = ""
        Me.djfakeListBox1.AllowDrop = True
        Me.djfakeListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.djfakeListBox1.BackColor = System.Drawing.Color.LightSlateGray
        Me.djfakeListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.djfakeListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.djfakeListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.djfakeListBox1.ForeColor = System.Drawing.Color.White
        Me.djfakeListBox1.FormattingEnabled = True
        Me.djfakeListBox1.Location = New System.Drawing.Point(-147, 378)
        Me.djfakeListBox1.Name = "djfakeListBox1"
        Me.djfakeListBox1.Size = New System.Drawing.Size(0, 93)
        Me.djfakeListBox1.TabIndex = 1584
        Me.djfakeListBox1.Visible = False
        '
        'CompterDoPanel
        '
        Me.CompterDoPanel.BackColor = System.Drawing.Color.Transparent
        Me.CompterDoPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CompterDoPanel.Controls.Add(Me.TabControl5)
        Me.CompterDoPanel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompterDoPanel.ForeColor = System.Drawing.Color.White
        Me.CompterDoPanel.Location = New System.Drawing.Point(28, 2)
        Me.CompterDoPanel.Name = "CompterDoPanel"
        Me.CompterDoPanel.Size = New System.Drawing.Size(239, 574)
        Me.CompterDoPanel.TabIndex = 1438
        Me.CompterDoPanel.TabStop = False
        Me.CompterDoPanel.Text = "Choose Options"
        Me.ToolTip2.SetToolTip(Me.CompterDoPanel, "Escoger Opciónes")
        Me.CompterDoPanel.Visible = False
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage11)
        Me.TabControl5.Controls.Add(Me.TabPage12)
        Me.TabControl5.Location = New System.Drawing.Point(7, 18)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(225, 547)
        Me.TabControl5.TabIndex = 1535
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Black
        Me.TabPage11.Controls.Add(Me.showMessage)
        Me.TabPage11.Controls.Add(Me.RaisePresntScreen)
        Me.TabPage11.Controls.Add(Me.Label387)
        Me.TabPage11.Controls.Add(Me.PlayAllPlayrsSimult)
        Me.TabPage11.Controls.Add(Me.openplaylist1)
        Me.TabPage11.Controls.Add(Me.statistics)
        Me.TabPage11.Controls.Add(Me.Label391)
        Me.TabPage11.Controls.Add(Me.saveplaylist1)
        Me.TabPage11.Controls.Add(Me.Button30)
        Me.TabPage11.Controls.Add(Me.Label183)
        Me.TabPage11.Controls.Add(Me.Label393)
        Me.TabPage11.Controls.Add(Me.removeselec)
        Me.TabPage11.Controls.Add(Me.TranspGLbOff1)
        Me.TabPage11.Controls.Add(Me.Label158)
        Me.TabPage11.Controls.Add(Me.TrackBar1)
        Me.TabPage11.Controls.Add(Me.Label154)
        Me.TabPage11.Controls.Add(Me.Label394)
        Me.TabPage11.Controls.Add(Me.Label152)
        Me.TabPage11.Controls.Add(Me.Label151)
        Me.TabPage11.Controls.Add(Me.Label396)
        Me.TabPage11.Controls.Add(Me.Label150)
        Me.TabPage11.Controls.Add(Me.RaiserPlayersAccessOpt1)
        Me.TabPage11.Controls.Add(Me.Label149)
        Me.TabPage11.Controls.Add(Me.VolumeRaiserInput)
        Me.TabPage11.Controls.Add(Me.Label148)
        Me.TabPage11.Controls.Add(Me.Label392)
        Me.TabPage11.Controls.Add(Me.Label143)
        Me.TabPage11.Controls.Add(Me.Label287)
        Me.TabPage11.Controls.Add(Me.Label188)
        Me.TabPage11.Controls.Add(Me.webpageplayerselect)
        Me.TabPage11.Controls.Add(Me.Label138)
        Me.TabPage11.Controls.Add(Me.Button143)
        Me.TabPage11.Controls.Add(Me.PlayerStartInput)
        Me.TabPage11.Controls.Add(Me.Label141)
        Me.TabPage11.Controls.Add(Me.PlayerStopInput)
        Me.TabPage11.Controls.Add(Me.ShutDownOpt)
        Me.TabPage11.Controls.Add(Me.Label132)
        Me.TabPage11.Controls.Add(Me.Label193)
        Me.TabPage11.Controls.Add(Me.RestartOpt)
        Me.TabPage11.Controls.Add(Me.LowerPlayersAccessOpt1)
        Me.TabPage11.Controls.Add(Me.Label176)
        Me.TabPage11.Controls.Add(Me.VolumeLowerInput)
        Me.TabPage11.Controls.Add(Me.Label177)
        Me.TabPage11.Controls.Add(Me.Button156)
        Me.TabPage11.Controls.Add(Me.Label137)
        Me.TabPage11.Controls.Add(Me.Label142)
        Me.TabPage11.Controls.Add(Me.Button29)
        Me.TabPage11.Controls.Add(Me.Button148)
        Me.TabPage11.Controls.Add(Me.Button67)
        Me.TabPage11.Controls.Add(Me.remindmeOpt)
        Me.TabPage11.Controls.Add(Me.Button134)
        Me.TabPage11.Controls.Add(Me.Label125)
        Me.TabPage11.Controls.Add(Me.Button135)
        Me.TabPage11.Controls.Add(Me.startplyerOption)
        Me.TabPage11.Controls.Add(Me.Button136)
        Me.TabPage11.Controls.Add(Me.Button142)
        Me.TabPage11.Controls.Add(Me.picAccess1)
        Me.TabPage11.Controls.Add(Me.Label124)
        Me.TabPage11.Controls.Add(Me.WebAccessPage1)
        Me.TabPage11.Controls.Add(Me.GoWbpageOption)
        Me.TabPage11.Controls.Add(Me.emailOption)
        Me.TabPage11.Controls.Add(Me.PictureAccessOpt)
        Me.TabPage11.Controls.Add(Me.stoplyerOption)
        Me.TabPage11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage11.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage11.Location = New System.Drawing.Point(4, 23)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(217, 520)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "I"
        '
        'showMessage
        '
        Me.showMessage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.showMessage.Image = My.Resources.Resources.hand_point
        Me.showMessage.Location = New System.Drawing.Point(164, 253)
        Me.showMessage.Name = "showMessage"
        Me.showMessage.Size = New System.Drawing.Size(10, 10)
        Me.showMessage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.showMessage.TabIndex = 1544
        Me.showMessage.TabStop = False
        Me.ToolTip2.SetToolTip(Me.showMessage, "Load the Message Board." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Rec" & _
                "eptor de Mensajería.")
        '
        'RaisePresntScreen
        '
        Me.RaisePresntScreen.AutoSize = True
        Me.RaisePresntScreen.BackColor = System.Drawing.Color.Black
        Me.RaisePresntScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaisePresntScreen.ForeColor = System.Drawing.Color.White
        Me.RaisePresntScreen.Location = New System.Drawing.Point(196, 175)
        Me.RaisePresntScreen.Name = "RaisePresntScreen"
        Me.RaisePresntScreen.Size = New System.Drawing.Size(12, 11)
        Me.RaisePresntScreen.TabIndex = 1534
        Me.ToolTip2.SetToolTip(Me.RaisePresntScreen, "Raise the Presentation Screen after the Player Stops." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Cargar la Pantalla de Presentación cuando se " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "detenga el Reproductor.")
        Me.RaisePresntScreen.UseVisualStyleBackColor = False
        Me.RaisePresntScreen.Visible = False
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.White
        Me.Label387.Location = New System.Drawing.Point(31, 303)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(122, 11)
        Me.Label387.TabIndex = 1492
        Me.Label387.Text = "└ Enter Player Number: (0 = All)"
        '
        'PlayAllPlayrsSimult
        '
        Me.PlayAllPlayrsSimult.AutoSize = True
        Me.PlayAllPlayrsSimult.BackColor = System.Drawing.Color.Black
        Me.PlayAllPlayrsSimult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayAllPlayrsSimult.ForeColor = System.Drawing.Color.White
        Me.PlayAllPlayrsSimult.Location = New System.Drawing.Point(184, 29)
        Me.PlayAllPlayrsSimult.Name = "PlayAllPlayrsSimult"
        Me.PlayAllPlayrsSimult.Size = New System.Drawing.Size(12, 11)
        Me.PlayAllPlayrsSimult.TabIndex = 1495
        Me.ToolTip2.SetToolTip(Me.PlayAllPlayrsSimult, "Poner en Marcha todos los " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores Simultáneamente.")
        Me.PlayAllPlayrsSimult.UseVisualStyleBackColor = False
        '
        'openplaylist1
        '
        Me.openplaylist1.BackColor = System.Drawing.Color.Black
        Me.openplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist1.Image = My.Resources.Resources.folder_open
        Me.openplaylist1.Location = New System.Drawing.Point(-1, 91)
        Me.openplaylist1.Name = "openplaylist1"
        Me.openplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist1.TabIndex = 1208
        Me.openplaylist1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.openplaylist1, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'statistics
        '
        Me.statistics.AutoSize = True
        Me.statistics.BackColor = System.Drawing.Color.Black
        Me.statistics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.statistics.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.statistics.Location = New System.Drawing.Point(103, 137)
        Me.statistics.Name = "statistics"
        Me.statistics.Size = New System.Drawing.Size(12, 11)
        Me.statistics.TabIndex = 1533
        Me.ToolTip2.SetToolTip(Me.statistics, "Escoger para Poner Estadísticas del Reproductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Correo Electrónico.")
        Me.statistics.UseVisualStyleBackColor = False
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(11, 24)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(18, 15)
        Me.Label391.TabIndex = 1494
        Me.Label391.Text = "0:"
        '
        'saveplaylist1
        '
        Me.saveplaylist1.BackColor = System.Drawing.Color.Black
        Me.saveplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist1.Image = My.Resources.Resources.drive_disk
        Me.saveplaylist1.Location = New System.Drawing.Point(133, 103)
        Me.saveplaylist1.Name = "saveplaylist1"
        Me.saveplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist1.TabIndex = 1207
        Me.saveplaylist1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.saveplaylist1, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'Button30
        '
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(9, 369)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(198, 1)
        Me.Button30.TabIndex = 1513
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(6, 444)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(25, 15)
        Me.Label183.TabIndex = 1490
        Me.Label183.Text = "10:"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label393.Location = New System.Drawing.Point(30, 333)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(106, 13)
        Me.Label393.TabIndex = 1509
        Me.Label393.Text = "Raise Player Volume:"
        '
        'removeselec
        '
        Me.removeselec.BackColor = System.Drawing.Color.Black
        Me.removeselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec.Image = My.Resources.Resources.application_delete
        Me.removeselec.Location = New System.Drawing.Point(117, 96)
        Me.removeselec.Name = "removeselec"
        Me.removeselec.Size = New System.Drawing.Size(16, 16)
        Me.removeselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec.TabIndex = 429
        Me.removeselec.TabStop = False
        Me.ToolTip2.SetToolTip(Me.removeselec, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'TranspGLbOff1
        '
        Me.TranspGLbOff1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TranspGLbOff1.BackgroundImage = My.Resources.Resources.Ph7
        Me.TranspGLbOff1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspGLbOff1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspGLbOff1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspGLbOff1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspGLbOff1.ForeColor = System.Drawing.Color.DimGray
        Me.TranspGLbOff1.Location = New System.Drawing.Point(186, 104)
        Me.TranspGLbOff1.Name = "TranspGLbOff1"
        Me.TranspGLbOff1.Size = New System.Drawing.Size(29, 10)
        Me.TranspGLbOff1.TabIndex = 1596
        Me.TranspGLbOff1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TranspGLbOff1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip2.SetToolTip(Me.TranspGLbOff1, resources.GetString("TranspGLbOff1.ToolTip"))
        Me.TranspGLbOff1.UseVisualStyleBackColor = False
        Me.TranspGLbOff1.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(11, 380)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(18, 15)
        Me.Label158.TabIndex = 1489
        Me.Label158.Text = "9:"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Black
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(-13, 53)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(45, 25)
        Me.TrackBar1.TabIndex = 1597
        Me.TrackBar1.Tag = ""
        Me.TrackBar1.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(11, 286)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(18, 15)
        Me.Label154.TabIndex = 1488
        Me.Label154.Text = "7:"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(11, 332)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(18, 15)
        Me.Label394.TabIndex = 1510
        Me.Label394.Text = "8:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(11, 250)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(18, 15)
        Me.Label152.TabIndex = 1487
        Me.Label152.Text = "6:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(11, 213)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(18, 15)
        Me.Label151.TabIndex = 1486
        Me.Label151.Text = "5:"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.White
        Me.Label396.Location = New System.Drawing.Point(31, 346)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(122, 11)
        Me.Label396.TabIndex = 1511
        Me.Label396.Text = "└ Enter Player Number: (0 = All)"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(11, 172)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(18, 15)
        Me.Label150.TabIndex = 1485
        Me.Label150.Text = "4:"
        '
        'RaiserPlayersAccessOpt1
        '
        Me.RaiserPlayersAccessOpt1.AutoSize = True
        Me.RaiserPlayersAccessOpt1.BackColor = System.Drawing.Color.Black
        Me.RaiserPlayersAccessOpt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaiserPlayersAccessOpt1.ForeColor = System.Drawing.Color.White
        Me.RaiserPlayersAccessOpt1.Location = New System.Drawing.Point(184, 339)
        Me.RaiserPlayersAccessOpt1.Name = "RaiserPlayersAccessOpt1"
        Me.RaiserPlayersAccessOpt1.Size = New System.Drawing.Size(12, 11)
        Me.RaiserPlayersAccessOpt1.TabIndex = 1508
        Me.ToolTip2.SetToolTip(Me.RaiserPlayersAccessOpt1, "Subir el Volúmen del Reproductor Entrado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RaiserPlayersAccessOpt1.UseVisualStyleBackColor = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(11, 135)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(18, 15)
        Me.Label149.TabIndex = 1484
        Me.Label149.Text = "3:"
        '
        'VolumeRaiserInput
        '
        Me.VolumeRaiserInput.AllowDrop = True
        Me.VolumeRaiserInput.BackColor = System.Drawing.SystemColors.GrayText
        Me.VolumeRaiserInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeRaiserInput.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeRaiserInput.ForeColor = System.Drawing.Color.White
        Me.VolumeRaiserInput.Location = New System.Drawing.Point(159, 333)
        Me.VolumeRaiserInput.Name = "VolumeRaiserInput"
        Me.VolumeRaiserInput.Size = New System.Drawing.Size(21, 22)
        Me.VolumeRaiserInput.TabIndex = 1507
        Me.VolumeRaiserInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.VolumeRaiserInput, "Entrar el Número del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usar 0 para Subirlos Todos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(11, 98)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(18, 15)
        Me.Label148.TabIndex = 1483
        Me.Label148.Text = "2:"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label392.Location = New System.Drawing.Point(196, 338)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(12, 13)
        Me.Label392.TabIndex = 1506
        Me.Label392.Text = "+"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(11, 60)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(18, 15)
        Me.Label143.TabIndex = 1467
        Me.Label143.Text = "1:"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label287.Location = New System.Drawing.Point(197, 294)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(11, 14)
        Me.Label287.TabIndex = 1505
        Me.Label287.Text = "-"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label188.Location = New System.Drawing.Point(30, 26)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(156, 13)
        Me.Label188.TabIndex = 1467
        Me.Label188.Text = "Play all Players Simultaneously:"
        '
        'webpageplayerselect
        '
        Me.webpageplayerselect.AllowDrop = True
        Me.webpageplayerselect.BackColor = System.Drawing.SystemColors.GrayText
        Me.webpageplayerselect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.webpageplayerselect.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webpageplayerselect.ForeColor = System.Drawing.Color.White
        Me.webpageplayerselect.Location = New System.Drawing.Point(159, 377)
        Me.webpageplayerselect.Name = "webpageplayerselect"
        Me.webpageplayerselect.Size = New System.Drawing.Size(21, 22)
        Me.webpageplayerselect.TabIndex = 1504
        Me.webpageplayerselect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.webpageplayerselect, "Entrar el Número del Reproductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para Utilizar su Navegador.")
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label138.Location = New System.Drawing.Point(30, 381)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(90, 13)
        Me.Label138.TabIndex = 1425
        Me.Label138.Text = "Goto a Web Page:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button143
        '
        Me.Button143.ForeColor = System.Drawing.Color.White
        Me.Button143.Location = New System.Drawing.Point(11, 49)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(198, 1)
        Me.Button143.TabIndex = 1421
        Me.Button143.UseVisualStyleBackColor = True
        '
        'PlayerStartInput
        '
        Me.PlayerStartInput.AllowDrop = True
        Me.PlayerStartInput.BackColor = System.Drawing.SystemColors.GrayText
        Me.PlayerStartInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerStartInput.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerStartInput.ForeColor = System.Drawing.Color.White
        Me.PlayerStartInput.Location = New System.Drawing.Point(159, 209)
        Me.PlayerStartInput.Name = "PlayerStartInput"
        Me.PlayerStartInput.Size = New System.Drawing.Size(21, 22)
        Me.PlayerStartInput.TabIndex = 1502
        Me.PlayerStartInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerStartInput, "Entrar el Número del Reproductor.")
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label141.Location = New System.Drawing.Point(30, 445)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(149, 13)
        Me.Label141.TabIndex = 1430
        Me.Label141.Text = "Access Picture from Pop Out 1:"
        '
        'PlayerStopInput
        '
        Me.PlayerStopInput.AllowDrop = True
        Me.PlayerStopInput.BackColor = System.Drawing.SystemColors.GrayText
        Me.PlayerStopInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerStopInput.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerStopInput.ForeColor = System.Drawing.Color.White
        Me.PlayerStopInput.Location = New System.Drawing.Point(159, 169)
        Me.PlayerStopInput.Name = "PlayerStopInput"
        Me.PlayerStopInput.Size = New System.Drawing.Size(21, 22)
        Me.PlayerStopInput.TabIndex = 1501
        Me.PlayerStopInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerStopInput, "Entrar el Número del Reproductor.")
        '
        'ShutDownOpt
        '
        Me.ShutDownOpt.AutoSize = True
        Me.ShutDownOpt.BackColor = System.Drawing.Color.Black
        Me.ShutDownOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShutDownOpt.ForeColor = System.Drawing.Color.White
        Me.ShutDownOpt.Location = New System.Drawing.Point(184, 63)
        Me.ShutDownOpt.Name = "ShutDownOpt"
        Me.ShutDownOpt.Size = New System.Drawing.Size(12, 11)
        Me.ShutDownOpt.TabIndex = 1411
        Me.ToolTip2.SetToolTip(Me.ShutDownOpt, "Apagar La Computadora.")
        Me.ShutDownOpt.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label132.Location = New System.Drawing.Point(30, 62)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(124, 13)
        Me.Label132.TabIndex = 1421
        Me.Label132.Text = "Shutdown the Computer:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(17, 16)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(0, 10)
        Me.Label193.TabIndex = 307
        '
        'RestartOpt
        '
        Me.RestartOpt.AutoSize = True
        Me.RestartOpt.BackColor = System.Drawing.Color.Black
        Me.RestartOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestartOpt.ForeColor = System.Drawing.Color.White
        Me.RestartOpt.Location = New System.Drawing.Point(184, 100)
        Me.RestartOpt.Name = "RestartOpt"
        Me.RestartOpt.Size = New System.Drawing.Size(12, 11)
        Me.RestartOpt.TabIndex = 1438
        Me.ToolTip2.SetToolTip(Me.RestartOpt, "Reiniciar La Computadora.")
        Me.RestartOpt.UseVisualStyleBackColor = False
        '
        'LowerPlayersAccessOpt1
        '
        Me.LowerPlayersAccessOpt1.AutoSize = True
        Me.LowerPlayersAccessOpt1.BackColor = System.Drawing.Color.Black
        Me.LowerPlayersAccessOpt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LowerPlayersAccessOpt1.ForeColor = System.Drawing.Color.White
        Me.LowerPlayersAccessOpt1.Location = New System.Drawing.Point(184, 296)
        Me.LowerPlayersAccessOpt1.Name = "LowerPlayersAccessOpt1"
        Me.LowerPlayersAccessOpt1.Size = New System.Drawing.Size(12, 11)
        Me.LowerPlayersAccessOpt1.TabIndex = 1482
        Me.ToolTip2.SetToolTip(Me.LowerPlayersAccessOpt1, "Bajar el Volúmen del Reproductor Entrado.")
        Me.LowerPlayersAccessOpt1.UseVisualStyleBackColor = False
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label176.Location = New System.Drawing.Point(30, 100)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(112, 13)
        Me.Label176.TabIndex = 1439
        Me.Label176.Text = "Restart the Computer:"
        '
        'VolumeLowerInput
        '
        Me.VolumeLowerInput.AllowDrop = True
        Me.VolumeLowerInput.BackColor = System.Drawing.SystemColors.GrayText
        Me.VolumeLowerInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeLowerInput.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeLowerInput.ForeColor = System.Drawing.Color.White
        Me.VolumeLowerInput.Location = New System.Drawing.Point(159, 290)
        Me.VolumeLowerInput.Name = "VolumeLowerInput"
        Me.VolumeLowerInput.Size = New System.Drawing.Size(21, 22)
        Me.VolumeLowerInput.TabIndex = 1481
        Me.VolumeLowerInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.VolumeLowerInput, "Entrar el Número del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usar 0 para Bajarlos Todos.")
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label177.Location = New System.Drawing.Point(30, 136)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(75, 13)
        Me.Label177.TabIndex = 1441
        Me.Label177.Text = "Send an Email:"
        '
        'Button156
        '
        Me.Button156.ForeColor = System.Drawing.Color.White
        Me.Button156.Location = New System.Drawing.Point(13, 324)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(198, 1)
        Me.Button156.TabIndex = 1480
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label137.Location = New System.Drawing.Point(30, 174)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(114, 13)
        Me.Label137.TabIndex = 1443
        Me.Label137.Text = "Select a Player to Stop:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label142.Location = New System.Drawing.Point(30, 287)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(109, 13)
        Me.Label142.TabIndex = 1479
        Me.Label142.Text = "Lower Player Volume:"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(11, 87)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(198, 1)
        Me.Button29.TabIndex = 1444
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(13, 277)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(198, 1)
        Me.Button148.TabIndex = 1478
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(10, 125)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(198, 1)
        Me.Button67.TabIndex = 1445
        Me.Button67.UseVisualStyleBackColor = True
        '
        'remindmeOpt
        '
        Me.remindmeOpt.AutoSize = True
        Me.remindmeOpt.BackColor = System.Drawing.Color.Black
        Me.remindmeOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.remindmeOpt.ForeColor = System.Drawing.Color.White
        Me.remindmeOpt.Location = New System.Drawing.Point(184, 253)
        Me.remindmeOpt.Name = "remindmeOpt"
        Me.remindmeOpt.Size = New System.Drawing.Size(12, 11)
        Me.remindmeOpt.TabIndex = 1477
        Me.ToolTip2.SetToolTip(Me.remindmeOpt, "Mensaje a recordar.")
        Me.remindmeOpt.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(11, 162)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(198, 1)
        Me.Button134.TabIndex = 1446
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label125.Location = New System.Drawing.Point(30, 251)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(107, 13)
        Me.Label125.TabIndex = 1476
        Me.Label125.Text = "Remind Me Message:"
        '
        'Button135
        '
        Me.Button135.ForeColor = System.Drawing.Color.White
        Me.Button135.Location = New System.Drawing.Point(11, 200)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(198, 1)
        Me.Button135.TabIndex = 1447
        Me.Button135.UseVisualStyleBackColor = True
        '
        'startplyerOption
        '
        Me.startplyerOption.AutoSize = True
        Me.startplyerOption.BackColor = System.Drawing.Color.Black
        Me.startplyerOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startplyerOption.ForeColor = System.Drawing.Color.White
        Me.startplyerOption.Location = New System.Drawing.Point(184, 215)
        Me.startplyerOption.Name = "startplyerOption"
        Me.startplyerOption.Size = New System.Drawing.Size(12, 11)
        Me.startplyerOption.TabIndex = 1475
        Me.ToolTip2.SetToolTip(Me.startplyerOption, "Poner en Marcha el Reproductor Entrado.")
        Me.startplyerOption.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(13, 436)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(198, 1)
        Me.Button136.TabIndex = 1448
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(12, 239)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(198, 1)
        Me.Button142.TabIndex = 1474
        Me.Button142.UseVisualStyleBackColor = True
        '
        'picAccess1
        '
        Me.picAccess1.AllowDrop = True
        Me.picAccess1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.picAccess1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAccess1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picAccess1.ForeColor = System.Drawing.Color.White
        Me.picAccess1.Location = New System.Drawing.Point(33, 468)
        Me.picAccess1.Name = "picAccess1"
        Me.picAccess1.Size = New System.Drawing.Size(162, 22)
        Me.picAccess1.TabIndex = 1451
        Me.picAccess1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
    End Sub
End Class
