Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart55()
        Me.Label166.Location = New System.Drawing.Point(5, 53)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(148, 13)
        Me.Label166.TabIndex = 5
        Me.Label166.Text = "Username: / Nombre Usuario:"
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(2, 14)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(61, 13)
        Me.Label167.TabIndex = 4
        Me.Label167.Text = "From: / De:"
        Me.txtPassword.BackColor = System.Drawing.Color.Tan
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.ForeColor = System.Drawing.Color.White
        Me.txtPassword.Location = New System.Drawing.Point(391, 30)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(150, 20)
        Me.txtPassword.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.txtPassword, "Escribir la Contraseña.")
        Me.txtServer.BackColor = System.Drawing.Color.Tan
        Me.txtServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServer.ForeColor = System.Drawing.Color.White
        Me.txtServer.Location = New System.Drawing.Point(444, 55)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(97, 20)
        Me.txtServer.TabIndex = 3
        Me.txtServer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtServer, "Escribir el Proveedor del Correo.")
        Me.txtUsername.BackColor = System.Drawing.Color.Tan
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.ForeColor = System.Drawing.Color.White
        Me.txtUsername.Location = New System.Drawing.Point(8, 69)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(152, 20)
        Me.txtUsername.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.txtUsername, "Escribir el Nombre a quien Enviar.")
        Me.txtFrom.BackColor = System.Drawing.Color.Tan
        Me.txtFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFrom.ForeColor = System.Drawing.Color.White
        Me.txtFrom.Location = New System.Drawing.Point(8, 29)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(152, 20)
        Me.txtFrom.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.txtFrom, "Escribir el Nombre de quien Envía.")
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(218, 55)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 13)
        Me.Label83.TabIndex = 1452
        Me.Label83.Text = "Help"
        Me.Label83.Visible = False
        Me.mailhelpbtn.BackColor = System.Drawing.Color.Black
        Me.mailhelpbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mailhelpbtn.Image = Global.PELNELIA.My.Resources.Resources.help
        Me.mailhelpbtn.Location = New System.Drawing.Point(251, 53)
        Me.mailhelpbtn.Name = "mailhelpbtn"
        Me.mailhelpbtn.Size = New System.Drawing.Size(16, 16)
        Me.mailhelpbtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mailhelpbtn.TabIndex = 1466
        Me.mailhelpbtn.TabStop = False
        Me.mailhelpbtn.Visible = False
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(365, 84)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(65, 13)
        Me.Label169.TabIndex = 1436
        Me.Label169.Text = "Port/Puerto:"
        Me.RemindmeGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.RemindmeGroupBox1.Controls.Add(Me.RemindMeTBox)
        Me.RemindmeGroupBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindmeGroupBox1.ForeColor = System.Drawing.Color.White
        Me.RemindmeGroupBox1.Location = New System.Drawing.Point(4, 432)
        Me.RemindmeGroupBox1.Name = "RemindmeGroupBox1"
        Me.RemindmeGroupBox1.Size = New System.Drawing.Size(551, 106)
        Me.RemindmeGroupBox1.TabIndex = 1438
        Me.RemindmeGroupBox1.TabStop = False
        Me.RemindmeGroupBox1.Text = "Instant Message Board - Panel de Mensajería Instantánea / Remind Me Message - Men" & _
    "saje a Recordar"
        Me.ToolTip2.SetToolTip(Me.RemindmeGroupBox1, "Write a Message Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir Un Mensaje Aquí.")
        Me.RemindmeGroupBox1.Visible = False
        Me.RemindMeTBox.BackColor = System.Drawing.Color.Moccasin
        Me.RemindMeTBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBox.Location = New System.Drawing.Point(8, 16)
        Me.RemindMeTBox.Name = "RemindMeTBox"
        Me.RemindMeTBox.Size = New System.Drawing.Size(535, 84)
        Me.RemindMeTBox.TabIndex = 1437
        Me.RemindMeTBox.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBox, "Escribir el Mensaje a Recordar.")
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.SmtpHelpGroupBox)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.SelectHelper)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.infotxbx)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.Label133)
        Me.TabPage2.Controls.Add(Me.Label134)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(564, 542)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Help Example"
        Me.SmtpHelpGroupBox.BackColor = System.Drawing.Color.Black
        Me.SmtpHelpGroupBox.Controls.Add(Me.TextBox2)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label181)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label180)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label140)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label179)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label178)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label170)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label171)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label172)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label173)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label174)
        Me.SmtpHelpGroupBox.Controls.Add(Me.TextBox74)
        Me.SmtpHelpGroupBox.Controls.Add(Me.TextBox75)
        Me.SmtpHelpGroupBox.Controls.Add(Me.TextBox76)
        Me.SmtpHelpGroupBox.Controls.Add(Me.TextBox77)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Button147)
        Me.SmtpHelpGroupBox.Controls.Add(Me.codings)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label175)
        Me.SmtpHelpGroupBox.Controls.Add(Me.gmlabel)
        Me.SmtpHelpGroupBox.Controls.Add(Me.hmlabel)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Label186)
        Me.SmtpHelpGroupBox.Controls.Add(Me.Button141)
        Me.SmtpHelpGroupBox.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpHelpGroupBox.ForeColor = System.Drawing.Color.White
        Me.SmtpHelpGroupBox.Location = New System.Drawing.Point(9, 82)
        Me.SmtpHelpGroupBox.Name = "SmtpHelpGroupBox"
        Me.SmtpHelpGroupBox.Size = New System.Drawing.Size(538, 227)
        Me.SmtpHelpGroupBox.TabIndex = 1422
        Me.SmtpHelpGroupBox.TabStop = False
        Me.SmtpHelpGroupBox.Text = "E-mail Example- Ejemplo Correo"
        Me.SmtpHelpGroupBox.Visible = False
        Me.TextBox2.BackColor = System.Drawing.Color.Tan
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(391, 181)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(136, 22)
        Me.TextBox2.TabIndex = 1544
        Me.TextBox2.Text = "25"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TextBox2, "Puerto de Salida.")
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(249, 185)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(66, 13)
        Me.Label181.TabIndex = 1545
        Me.Label181.Text = "Port/Puerto:"
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(86, 151)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(151, 14)
        Me.Label180.TabIndex = 378
        Me.Label180.Text = "yourname@yourdomain.com"
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(138, 186)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(53, 14)
        Me.Label140.TabIndex = 377
        Me.Label140.Text = "25 or 587"
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(86, 135)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(130, 14)
        Me.Label179.TabIndex = 376
        Me.Label179.Text = "yourname@hotmail.com"
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(8, 176)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(119, 28)
        Me.Label178.TabIndex = 375
        Me.Label178.Text = "Common Used Ports =:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Puertos Comunes =:"
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(267, 35)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(241, 14)
        Me.Label170.TabIndex = 373
        Me.Label170.Text = "E-mail example - Ejemplo de correo electrónico"
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(391, 132)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(122, 13)
        Me.Label171.TabIndex = 372
        Me.Label171.Text = "Password: / Contraseña:"
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(391, 90)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(131, 13)
        Me.Label172.TabIndex = 371
        Me.Label172.Text = "Smtp: - Server / Proveedor:"
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(248, 132)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(107, 13)
        Me.Label173.TabIndex = 370
        Me.Label173.Text = "Username: / Usuario:"
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(248, 90)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(58, 13)
        Me.Label174.TabIndex = 369
        Me.Label174.Text = "From: / De:"
        Me.TextBox74.BackColor = System.Drawing.Color.Tan
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(391, 148)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(136, 22)
        Me.TextBox74.TabIndex = 368
        Me.TextBox74.Text = "***Password/Contraseña"
        Me.ToolTip2.SetToolTip(Me.TextBox74, "Su Contraseña.")
        Me.TextBox75.BackColor = System.Drawing.Color.Tan
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.Location = New System.Drawing.Point(391, 105)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(136, 22)
        Me.TextBox75.TabIndex = 367
        Me.TextBox75.Text = "smtp.live.com"
        Me.ToolTip2.SetToolTip(Me.TextBox75, "Su Proveedor.")
        Me.TextBox76.BackColor = System.Drawing.Color.Tan
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.Location = New System.Drawing.Point(251, 148)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(129, 22)
        Me.TextBox76.TabIndex = 366
        Me.TextBox76.Text = "yourname@hotmail.com"
        Me.ToolTip2.SetToolTip(Me.TextBox76, "sunombre@hotmail.com")
        Me.TextBox77.BackColor = System.Drawing.Color.Tan
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox77.Location = New System.Drawing.Point(251, 105)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(129, 22)
        Me.TextBox77.TabIndex = 365
        Me.TextBox77.Text = "yourname@hotmail.com"
        Me.ToolTip2.SetToolTip(Me.TextBox77, "sunombre@hotmail.com")
        Me.Button147.Location = New System.Drawing.Point(2, 79)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(532, 1)
        Me.Button147.TabIndex = 363
        Me.Button147.Text = "Button147"
        Me.Button147.UseVisualStyleBackColor = True
        Me.codings.AutoSize = True
        Me.codings.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codings.Location = New System.Drawing.Point(7, 29)
        Me.codings.Name = "codings"
        Me.codings.Size = New System.Drawing.Size(155, 28)
        Me.codings.TabIndex = 362
        Me.codings.Text = "Most used smtp codes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los códigos smtp mas usados:"
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(8, 137)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(80, 28)
        Me.Label175.TabIndex = 361
        Me.Label175.Text = "Your domain =:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Su dominio =:"
        Me.gmlabel.AutoSize = True
        Me.gmlabel.Location = New System.Drawing.Point(8, 112)
        Me.gmlabel.Name = "gmlabel"
        Me.gmlabel.Size = New System.Drawing.Size(129, 14)
        Me.gmlabel.TabIndex = 360
        Me.gmlabel.Text = "Gmail = smtp.gmail.com"
        Me.hmlabel.AutoSize = True
        Me.hmlabel.Location = New System.Drawing.Point(8, 97)
        Me.hmlabel.Name = "hmlabel"
        Me.hmlabel.Size = New System.Drawing.Size(129, 14)
        Me.hmlabel.TabIndex = 359
        Me.hmlabel.Text = "Hotmail = smtp.live.com"
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(10, 35)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(0, 14)
        Me.Label186.TabIndex = 307
        Me.Button141.FlatAppearance.BorderSize = 3
        Me.Button141.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button141.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Button141.Location = New System.Drawing.Point(237, 10)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(1, 220)
        Me.Button141.TabIndex = 1465
        Me.Button141.UseVisualStyleBackColor = True
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label130.Location = New System.Drawing.Point(5, 7)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(101, 13)
        Me.Label130.TabIndex = 1506
        Me.Label130.Text = "Help Legend - Ayuda"
        Me.SelectHelper.AllowDrop = True
        Me.SelectHelper.BackColor = System.Drawing.SystemColors.GrayText
        Me.SelectHelper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectHelper.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectHelper.ForeColor = System.Drawing.Color.White
        Me.SelectHelper.Location = New System.Drawing.Point(9, 37)
        Me.SelectHelper.Name = "SelectHelper"
        Me.SelectHelper.ReadOnly = True
        Me.SelectHelper.Size = New System.Drawing.Size(21, 22)
        Me.SelectHelper.TabIndex = 1505
        Me.SelectHelper.Text = "99"
        Me.SelectHelper.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label129.Location = New System.Drawing.Point(32, 35)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(191, 26)
        Me.Label129.TabIndex = 1505
        Me.Label129.Text = "To Input a the Player Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para Entrar el Número del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.infotxbx.AllowDrop = True
        Me.infotxbx.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.infotxbx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.infotxbx.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infotxbx.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.infotxbx.Location = New System.Drawing.Point(228, 37)
        Me.infotxbx.Name = "infotxbx"
        Me.infotxbx.ReadOnly = True
        Me.infotxbx.Size = New System.Drawing.Size(87, 22)
        Me.infotxbx.TabIndex = 1505
        Me.infotxbx.Text = "----Info---"
        Me.infotxbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Button24.Location = New System.Drawing.Point(90, 14)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(462, 1)
        Me.Button24.TabIndex = 1505
        Me.Button24.UseVisualStyleBackColor = True
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label133.Location = New System.Drawing.Point(321, 35)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(122, 26)
        Me.Label133.TabIndex = 1507
        Me.Label133.Text = "To Input Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para Entrar Información." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label134.Location = New System.Drawing.Point(466, 35)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(84, 26)
        Me.Label134.TabIndex = 1508
        Me.Label134.Text = "Option Activator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a Activar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Black
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(450, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox1.TabIndex = 1505
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.OptionsFillClosebtn2.BackColor = System.Drawing.Color.Black
        Me.OptionsFillClosebtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsFillClosebtn2.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.OptionsFillClosebtn2.Location = New System.Drawing.Point(131, 580)
        Me.OptionsFillClosebtn2.Name = "OptionsFillClosebtn2"
        Me.OptionsFillClosebtn2.Size = New System.Drawing.Size(16, 16)
        Me.OptionsFillClosebtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OptionsFillClosebtn2.TabIndex = 1581
        Me.OptionsFillClosebtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OptionsFillClosebtn2, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        Me.OptionsFillClosebtn2.Visible = False
        Me.OptionsFillClosebtn.BackColor = System.Drawing.Color.Black
        Me.OptionsFillClosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsFillClosebtn.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.OptionsFillClosebtn.Location = New System.Drawing.Point(547, 580)
        Me.OptionsFillClosebtn.Name = "OptionsFillClosebtn"
        Me.OptionsFillClosebtn.Size = New System.Drawing.Size(16, 16)
        Me.OptionsFillClosebtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OptionsFillClosebtn.TabIndex = 1580
        Me.OptionsFillClosebtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OptionsFillClosebtn, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.OptionsFpanelreOpen.BackColor = System.Drawing.Color.Transparent
        Me.OptionsFpanelreOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsFpanelreOpen.Image = Global.PELNELIA.My.Resources.Resources.arrow_left
        Me.OptionsFpanelreOpen.Location = New System.Drawing.Point(2, 284)
        Me.OptionsFpanelreOpen.Name = "OptionsFpanelreOpen"
        Me.OptionsFpanelreOpen.Size = New System.Drawing.Size(16, 16)
        Me.OptionsFpanelreOpen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OptionsFpanelreOpen.TabIndex = 1578
        Me.OptionsFpanelreOpen.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OptionsFpanelreOpen, "Back to Normal Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Regresar al Modo Normal.")
        Me.OptionsFpanelreOpen.Visible = False
        Me.OptionsFpanelreducer.BackColor = System.Drawing.Color.Transparent
        Me.OptionsFpanelreducer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsFpanelreducer.Image = Global.PELNELIA.My.Resources.Resources.arrow_right
        Me.OptionsFpanelreducer.Location = New System.Drawing.Point(1, 285)
        Me.OptionsFpanelreducer.Name = "OptionsFpanelreducer"
        Me.OptionsFpanelreducer.Size = New System.Drawing.Size(16, 16)
        Me.OptionsFpanelreducer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OptionsFpanelreducer.TabIndex = 1577
        Me.OptionsFpanelreducer.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OptionsFpanelreducer, "Compact Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Compacto.")
        Me.SongFunctionPanel.BackColor = System.Drawing.Color.Black
        Me.SongFunctionPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SongFunctionPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SongFunctionPanel.Controls.Add(Me.Label131)
        Me.SongFunctionPanel.Controls.Add(Me.Button5)
        Me.SongFunctionPanel.Controls.Add(Me.TabControl2)
        Me.SongFunctionPanel.Controls.Add(Me.JunkGroupBoxForFunctionsM)
        Me.SongFunctionPanel.Controls.Add(Me.TableLayoutPanel45)
        Me.SongFunctionPanel.Controls.Add(Me.TableLayoutPanel5)
        Me.SongFunctionPanel.Controls.Add(Me.TableLayoutPanel6)
        Me.SongFunctionPanel.Controls.Add(Me.TableLayoutPanel7)
        Me.SongFunctionPanel.Controls.Add(Me.TableLayoutPanel4)
        Me.SongFunctionPanel.Controls.Add(Me.AutomaticSProgRepeat2)
        Me.SongFunctionPanel.Controls.Add(Me.SongFPanelClosebtn)
        Me.SongFunctionPanel.Controls.Add(Me.Button150)
        Me.SongFunctionPanel.Controls.Add(Me.AutomaticSProgRepeat)
        Me.SongFunctionPanel.Controls.Add(Me.Button153)
        Me.SongFunctionPanel.Controls.Add(Me.UpForTimeFuntions)
        Me.SongFunctionPanel.Controls.Add(Me.DownForTimeFuntions)
        Me.SongFunctionPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.SongFunctionPanel.Location = New System.Drawing.Point(0, 25)
        Me.SongFunctionPanel.Name = "SongFunctionPanel"
        Me.SongFunctionPanel.Size = New System.Drawing.Size(0, 605)
        Me.SongFunctionPanel.TabIndex = 1227
        Me.ToolTip2.SetToolTip(Me.SongFunctionPanel, "Para Escoger y Configurar las Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Acuerdo a las Opciones" & _
    " Disponibles.")
        Me.SongFunctionPanel.Visible = False
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(364, 13)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(139, 22)
        Me.Label131.TabIndex = 1143
        Me.Label131.Text = "Functions Menu"
        Me.ToolTip2.SetToolTip(Me.Label131, "Menú de Funciones.")
        Me.Button5.Location = New System.Drawing.Point(0, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(868, 3)
        Me.Button5.TabIndex = 1752
        Me.Button5.UseVisualStyleBackColor = True
        Me.TabControl2.Controls.Add(Me.TimeActions)
        Me.TabControl2.Controls.Add(Me.TimeActions2)
        Me.TabControl2.Controls.Add(Me.TimeActions3)
        Me.TabControl2.Controls.Add(Me.FunctionsSchedule)
        Me.TabControl2.Controls.Add(Me.FunctionsSchedule2)
        Me.TabControl2.Controls.Add(Me.InstantSearch)
        Me.TabControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(6, 215)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(858, 354)
        Me.TabControl2.TabIndex = 1583
        Me.TimeActions.BackColor = System.Drawing.Color.Black
        Me.TimeActions.Controls.Add(Me.Button36)
        Me.TimeActions.Controls.Add(Me.Button33)
        Me.TimeActions.Controls.Add(Me.Button31)
        Me.TimeActions.Controls.Add(Me.RemindMeTBoxTA4)
        Me.TimeActions.Controls.Add(Me.Label422)
        Me.TimeActions.Controls.Add(Me.Label423)
        Me.TimeActions.Controls.Add(Me.txtUsernameTA4)
        Me.TimeActions.Controls.Add(Me.Label418)
        Me.TimeActions.Controls.Add(Me.Label419)
        Me.TimeActions.Controls.Add(Me.Label420)
        Me.TimeActions.Controls.Add(Me.Label421)
        Me.TimeActions.Controls.Add(Me.RemindMeTBoxTA3)
        Me.TimeActions.Controls.Add(Me.Label416)
        Me.TimeActions.Controls.Add(Me.Label417)
        Me.TimeActions.Controls.Add(Me.txtUsernameTA3)
        Me.TimeActions.Controls.Add(Me.Label412)
        Me.TimeActions.Controls.Add(Me.Label413)
        Me.TimeActions.Controls.Add(Me.Label414)
        Me.TimeActions.Controls.Add(Me.Label415)
        Me.TimeActions.Controls.Add(Me.RemindMeTBoxTA2)
        Me.TimeActions.Controls.Add(Me.Label410)
        Me.TimeActions.Controls.Add(Me.Label411)
        Me.TimeActions.Controls.Add(Me.txtUsernameTA2)
        Me.TimeActions.Controls.Add(Me.Label404)
        Me.TimeActions.Controls.Add(Me.Label405)
        Me.TimeActions.Controls.Add(Me.Label408)
        Me.TimeActions.Controls.Add(Me.Label409)
        Me.TimeActions.Controls.Add(Me.RemindMeTBoxTA)
        Me.TimeActions.Controls.Add(Me.Label406)
        Me.TimeActions.Controls.Add(Me.Label407)
        Me.TimeActions.Controls.Add(Me.txtUsernameTA)
        Me.TimeActions.Controls.Add(Me.picaccessTA)
        Me.TimeActions.Controls.Add(Me.webaccessPageTA4)
        Me.TimeActions.Controls.Add(Me.soundfindTA)
        Me.TimeActions.Controls.Add(Me.picaccessTA2)
        Me.TimeActions.Controls.Add(Me.appnameTA2)
        Me.TimeActions.Controls.Add(Me.webaccessPageTA3)
        Me.TimeActions.Controls.Add(Me.soundfindTA2)
        Me.TimeActions.Controls.Add(Me.picaccessTA3)
        Me.TimeActions.Controls.Add(Me.soundfindTA3)
        Me.TimeActions.Controls.Add(Me.webaccessPageTA2)
        Me.TimeActions.Controls.Add(Me.appnameTA)
        Me.TimeActions.Controls.Add(Me.picaccessTA4)
        Me.TimeActions.Controls.Add(Me.soundfindTA4)
        Me.TimeActions.Controls.Add(Me.webaccessPageTA)
        Me.TimeActions.Controls.Add(Me.Label96)
        Me.TimeActions.Controls.Add(Me.appnameTA3)
        Me.TimeActions.Controls.Add(Me.Label401)
        Me.TimeActions.Controls.Add(Me.appnameTA4)
        Me.TimeActions.Controls.Add(Me.Label402)
        Me.TimeActions.Controls.Add(Me.Label403)
        Me.TimeActions.Controls.Add(Me.GroupBox49)
        Me.TimeActions.Controls.Add(Me.GroupBox48)
        Me.TimeActions.Controls.Add(Me.GroupBox50)
        Me.TimeActions.Controls.Add(Me.GroupBox4)
        Me.TimeActions.ForeColor = System.Drawing.Color.White
        Me.TimeActions.Location = New System.Drawing.Point(4, 22)
        Me.TimeActions.Name = "TimeActions"
        Me.TimeActions.Size = New System.Drawing.Size(850, 328)
        Me.TimeActions.TabIndex = 3
        Me.TimeActions.Text = "Date - Time Actions"
        Me.Button36.BackColor = System.Drawing.Color.DarkRed
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(1, 247)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(838, 1)
        Me.Button36.TabIndex = 1609
        Me.Button36.UseVisualStyleBackColor = False
        Me.Button33.BackColor = System.Drawing.Color.DarkRed
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(1, 168)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(838, 1)
        Me.Button33.TabIndex = 1608
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button31.BackColor = System.Drawing.Color.DarkRed
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(1, 87)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(838, 1)
        Me.Button31.TabIndex = 1532
        Me.Button31.UseVisualStyleBackColor = False
        Me.RemindMeTBoxTA4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA4.Location = New System.Drawing.Point(613, 286)
        Me.RemindMeTBoxTA4.Name = "RemindMeTBoxTA4"
        Me.RemindMeTBoxTA4.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA4.TabIndex = 1607
        Me.RemindMeTBoxTA4.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA4, "Entrar Recordatorio.")
        Me.Label422.AutoSize = True
        Me.Label422.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label422.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label422.Location = New System.Drawing.Point(551, 298)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(49, 11)
        Me.Label422.TabIndex = 1606
        Me.Label422.Text = "Remind Me:"
        Me.Label423.AutoSize = True
        Me.Label423.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label423.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label423.Location = New System.Drawing.Point(272, 286)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(28, 11)
        Me.Label423.TabIndex = 1605
        Me.Label423.Text = "E-Mail"
        Me.txtUsernameTA4.AllowDrop = True
        Me.txtUsernameTA4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA4.Location = New System.Drawing.Point(272, 298)
        Me.txtUsernameTA4.Name = "txtUsernameTA4"
        Me.txtUsernameTA4.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA4.TabIndex = 1604
        Me.txtUsernameTA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA4, "Entrar Correo Electrónico.")
        Me.Label418.AutoSize = True
        Me.Label418.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label418.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label418.Location = New System.Drawing.Point(691, 248)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(68, 11)
        Me.Label418.TabIndex = 1603
        Me.Label418.Text = "Web Page Access"
        Me.Label419.AutoSize = True
        Me.Label419.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label419.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label419.Location = New System.Drawing.Point(552, 248)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(49, 11)
        Me.Label419.TabIndex = 1602
        Me.Label419.Text = "Find Picture"
        Me.Label420.AutoSize = True
        Me.Label420.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label420.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label420.Location = New System.Drawing.Point(411, 248)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(56, 11)
        Me.Label420.TabIndex = 1601
        Me.Label420.Text = "Find Selection"
        Me.Label421.AutoSize = True
        Me.Label421.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label421.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label421.Location = New System.Drawing.Point(272, 248)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(64, 11)
        Me.Label421.TabIndex = 1600
        Me.Label421.Text = "Run Application"
        Me.RemindMeTBoxTA3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA3.Location = New System.Drawing.Point(613, 208)
        Me.RemindMeTBoxTA3.Name = "RemindMeTBoxTA3"
        Me.RemindMeTBoxTA3.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA3.TabIndex = 1599
        Me.RemindMeTBoxTA3.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA3, "Entrar Recordatorio.")
        Me.Label416.AutoSize = True
        Me.Label416.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label416.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label416.Location = New System.Drawing.Point(551, 218)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(49, 11)
        Me.Label416.TabIndex = 1598
        Me.Label416.Text = "Remind Me:"
        Me.Label417.AutoSize = True
        Me.Label417.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label417.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label417.Location = New System.Drawing.Point(272, 208)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(28, 11)
        Me.Label417.TabIndex = 1597
        Me.Label417.Text = "E-Mail"
        Me.txtUsernameTA3.AllowDrop = True
        Me.txtUsernameTA3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA3.Location = New System.Drawing.Point(272, 220)
        Me.txtUsernameTA3.Name = "txtUsernameTA3"
        Me.txtUsernameTA3.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA3.TabIndex = 1596
        Me.txtUsernameTA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA3, "Entrar Correo Electrónico.")
        Me.Label412.AutoSize = True
        Me.Label412.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label412.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label412.Location = New System.Drawing.Point(691, 170)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(68, 11)
        Me.Label412.TabIndex = 1595
        Me.Label412.Text = "Web Page Access"
        Me.Label413.AutoSize = True
        Me.Label413.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label413.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label413.Location = New System.Drawing.Point(552, 170)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(49, 11)
        Me.Label413.TabIndex = 1594
        Me.Label413.Text = "Find Picture"
        Me.Label414.AutoSize = True
        Me.Label414.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label414.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label414.Location = New System.Drawing.Point(411, 170)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(56, 11)
        Me.Label414.TabIndex = 1593
        Me.Label414.Text = "Find Selection"
        Me.Label415.AutoSize = True
        Me.Label415.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label415.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label415.Location = New System.Drawing.Point(272, 170)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(64, 11)
        Me.Label415.TabIndex = 1592
        Me.Label415.Text = "Run Application"
        Me.RemindMeTBoxTA2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RemindMeTBoxTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxTA2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxTA2.Location = New System.Drawing.Point(613, 128)
        Me.RemindMeTBoxTA2.Name = "RemindMeTBoxTA2"
        Me.RemindMeTBoxTA2.Size = New System.Drawing.Size(226, 34)
        Me.RemindMeTBoxTA2.TabIndex = 1591
        Me.RemindMeTBoxTA2.Text = ""
        Me.ToolTip2.SetToolTip(Me.RemindMeTBoxTA2, "Entrar Recordatorio.")
        Me.Label410.AutoSize = True
        Me.Label410.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label410.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label410.Location = New System.Drawing.Point(551, 141)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(49, 11)
        Me.Label410.TabIndex = 1590
        Me.Label410.Text = "Remind Me:"
        Me.Label411.AutoSize = True
        Me.Label411.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label411.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label411.Location = New System.Drawing.Point(272, 128)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(28, 11)
        Me.Label411.TabIndex = 1589
        Me.Label411.Text = "E-Mail"
        Me.txtUsernameTA2.AllowDrop = True
        Me.txtUsernameTA2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.txtUsernameTA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsernameTA2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsernameTA2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtUsernameTA2.Location = New System.Drawing.Point(272, 140)
        Me.txtUsernameTA2.Name = "txtUsernameTA2"
        Me.txtUsernameTA2.Size = New System.Drawing.Size(270, 22)
        Me.txtUsernameTA2.TabIndex = 1588
        Me.txtUsernameTA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.txtUsernameTA2, "Entrar Correo Electrónico.")
        Me.Label404.AutoSize = True
        Me.Label404.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label404.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label404.Location = New System.Drawing.Point(691, 90)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(68, 11)
        Me.Label404.TabIndex = 1587
        Me.Label404.Text = "Web Page Access"
        Me.Label405.AutoSize = True
        Me.Label405.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label405.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label405.Location = New System.Drawing.Point(552, 90)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(49, 11)
        Me.Label405.TabIndex = 1586
        Me.Label405.Text = "Find Picture"
        Me.Label408.AutoSize = True
        Me.Label408.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label408.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label408.Location = New System.Drawing.Point(411, 90)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(56, 11)
        Me.Label408.TabIndex = 1585
        Me.Label408.Text = "Find Selection"
        Me.Label409.AutoSize = True
    End Sub
End Class
