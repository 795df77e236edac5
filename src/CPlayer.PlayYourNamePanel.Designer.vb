Imports System.IO 'Used for file processing such as read or write.
Imports System.Speech.Synthesis
Imports System.Media
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Runtime.InteropServices
Imports Microsoft.DirectX
Imports Microsoft.DirectX.DirectSound
Imports WMPLib
Imports AxWMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart73()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        '
        'CreateListBox6
        '
        Me.CreateListBox6.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox6.TabIndex = 1585
        Me.ToolTip2.SetToolTip(Me.CreateListBox6, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop6
        '
        Me.SoundMediaStop6.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop6.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop6.Location = New System.Drawing.Point(754, 395)
        Me.SoundMediaStop6.Name = "SoundMediaStop6"
        Me.SoundMediaStop6.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop6.TabIndex = 1588
        Me.SoundMediaStop6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop6, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay6
        '
        Me.SoundMediaPlay6.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay6.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay6.Location = New System.Drawing.Point(781, 395)
        Me.SoundMediaPlay6.Name = "SoundMediaPlay6"
        Me.SoundMediaPlay6.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay6.TabIndex = 1587
        Me.SoundMediaPlay6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay6, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox5
        '
        Me.CreateListBox5.AccessibleDescription = ""
        Me.CreateListBox5.AllowDrop = True
        Me.CreateListBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox5.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox5.ForeColor = System.Drawing.Color.White
        Me.CreateListBox5.FormattingEnabled = True
        Me.CreateListBox5.Location = New System.Drawing.Point(-430, 334)
        Me.CreateListBox5.Name = "CreateListBox5"
        Me.CreateListBox5.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox5.TabIndex = 1581
        Me.ToolTip2.SetToolTip(Me.CreateListBox5, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop5
        '
        Me.SoundMediaStop5.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop5.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop5.Location = New System.Drawing.Point(754, 342)
        Me.SoundMediaStop5.Name = "SoundMediaStop5"
        Me.SoundMediaStop5.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop5.TabIndex = 1584
        Me.SoundMediaStop5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop5, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay5
        '
        Me.SoundMediaPlay5.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay5.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay5.Location = New System.Drawing.Point(781, 342)
        Me.SoundMediaPlay5.Name = "SoundMediaPlay5"
        Me.SoundMediaPlay5.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay5.TabIndex = 1583
        Me.SoundMediaPlay5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay5, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox4
        '
        Me.CreateListBox4.AccessibleDescription = ""
        Me.CreateListBox4.AllowDrop = True
        Me.CreateListBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox4.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox4.ForeColor = System.Drawing.Color.White
        Me.CreateListBox4.FormattingEnabled = True
        Me.CreateListBox4.Location = New System.Drawing.Point(-430, 282)
        Me.CreateListBox4.Name = "CreateListBox4"
        Me.CreateListBox4.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox4.TabIndex = 1577
        Me.ToolTip2.SetToolTip(Me.CreateListBox4, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop4
        '
        Me.SoundMediaStop4.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop4.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop4.Location = New System.Drawing.Point(754, 291)
        Me.SoundMediaStop4.Name = "SoundMediaStop4"
        Me.SoundMediaStop4.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop4.TabIndex = 1580
        Me.SoundMediaStop4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop4, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay4
        '
        Me.SoundMediaPlay4.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay4.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay4.Location = New System.Drawing.Point(781, 291)
        Me.SoundMediaPlay4.Name = "SoundMediaPlay4"
        Me.SoundMediaPlay4.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay4.TabIndex = 1579
        Me.SoundMediaPlay4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay4, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox3
        '
        Me.CreateListBox3.AccessibleDescription = ""
        Me.CreateListBox3.AllowDrop = True
        Me.CreateListBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox3.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox3.ForeColor = System.Drawing.Color.White
        Me.CreateListBox3.FormattingEnabled = True
        Me.CreateListBox3.Location = New System.Drawing.Point(-430, 231)
        Me.CreateListBox3.Name = "CreateListBox3"
        Me.CreateListBox3.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox3.TabIndex = 1573
        Me.ToolTip2.SetToolTip(Me.CreateListBox3, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop3
        '
        Me.SoundMediaStop3.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop3.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop3.Location = New System.Drawing.Point(754, 241)
        Me.SoundMediaStop3.Name = "SoundMediaStop3"
        Me.SoundMediaStop3.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop3.TabIndex = 1576
        Me.SoundMediaStop3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop3, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay3
        '
        Me.SoundMediaPlay3.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay3.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay3.Location = New System.Drawing.Point(781, 241)
        Me.SoundMediaPlay3.Name = "SoundMediaPlay3"
        Me.SoundMediaPlay3.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay3.TabIndex = 1575
        Me.SoundMediaPlay3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay3, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox2
        '
        Me.CreateListBox2.AccessibleDescription = ""
        Me.CreateListBox2.AllowDrop = True
        Me.CreateListBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox2.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox2.ForeColor = System.Drawing.Color.White
        Me.CreateListBox2.FormattingEnabled = True
        Me.CreateListBox2.Location = New System.Drawing.Point(-430, 178)
        Me.CreateListBox2.Name = "CreateListBox2"
        Me.CreateListBox2.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox2.TabIndex = 1569
        Me.ToolTip2.SetToolTip(Me.CreateListBox2, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí.")
        '
        'SoundMediaStop2
        '
        Me.SoundMediaStop2.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop2.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop2.Location = New System.Drawing.Point(754, 188)
        Me.SoundMediaStop2.Name = "SoundMediaStop2"
        Me.SoundMediaStop2.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop2.TabIndex = 1572
        Me.SoundMediaStop2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop2, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay2
        '
        Me.SoundMediaPlay2.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay2.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay2.Location = New System.Drawing.Point(781, 188)
        Me.SoundMediaPlay2.Name = "SoundMediaPlay2"
        Me.SoundMediaPlay2.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay2.TabIndex = 1571
        Me.SoundMediaPlay2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay2, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox1
        '
        Me.CreateListBox1.AccessibleDescription = ""
        Me.CreateListBox1.AllowDrop = True
        Me.CreateListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox1.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox1.ForeColor = System.Drawing.Color.White
        Me.CreateListBox1.FormattingEnabled = True
        Me.CreateListBox1.Location = New System.Drawing.Point(-430, 126)
        Me.CreateListBox1.Name = "CreateListBox1"
        Me.CreateListBox1.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox1.TabIndex = 1501
        Me.ToolTip2.SetToolTip(Me.CreateListBox1, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de " & _
        "Sonido Aquí.")
        '
        'SoundMediaStop1
        '
        Me.SoundMediaStop1.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop1.Image = My.Resources.Resources.control_stop
        Me.SoundMediaStop1.Location = New System.Drawing.Point(754, 136)
        Me.SoundMediaStop1.Name = "SoundMediaStop1"
        Me.SoundMediaStop1.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop1.TabIndex = 1568
        Me.SoundMediaStop1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop1, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay1
        '
        Me.SoundMediaPlay1.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay1.Image = My.Resources.Resources.control_play
        Me.SoundMediaPlay1.Location = New System.Drawing.Point(781, 136)
        Me.SoundMediaPlay1.Name = "SoundMediaPlay1"
        Me.SoundMediaPlay1.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay1.TabIndex = 1567
        Me.SoundMediaPlay1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay1, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Maroon
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button37.Location = New System.Drawing.Point(-1, 540)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(868, 1)
        Me.Button37.TabIndex = 1563
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(304, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(246, 22)
        Me.Label51.TabIndex = 1193
        Me.Label51.Text = "Video ╘ Sound Design Center"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.Label51, "Centro de Diseño de Sonidos.")
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Maroon
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.Location = New System.Drawing.Point(0, 99)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(868, 1)
        Me.Button52.TabIndex = 1223
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Maroon
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.ForeColor = System.Drawing.Color.DarkRed
        Me.Button8.Location = New System.Drawing.Point(0, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(865, 3)
        Me.Button8.TabIndex = 1222
        Me.Button8.UseVisualStyleBackColor = False
        '
        'PlayButton
        '
        Me.PlayButton.BackColor = System.Drawing.Color.GreenYellow
        Me.PlayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayButton.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayButton.ForeColor = System.Drawing.Color.Transparent
        Me.PlayButton.Location = New System.Drawing.Point(730, 547)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(0, 0)
        Me.PlayButton.TabIndex = 999
        Me.PlayButton.Text = "Play."
        Me.PlayButton.UseVisualStyleBackColor = False
        Me.PlayButton.Visible = False
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.Color.Gray
        Me.StopButton.BackgroundImage = CType(resources.GetObject("StopButton.BackgroundImage"), System.Drawing.Image)
        Me.StopButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopButton.Enabled = False
        Me.StopButton.ForeColor = System.Drawing.Color.White
        Me.StopButton.Location = New System.Drawing.Point(654, 547)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(0, 0)
        Me.StopButton.TabIndex = 998
        Me.StopButton.Text = "Stop"
        Me.StopButton.UseVisualStyleBackColor = False
        Me.StopButton.Visible = False
        '
        'RecordButton
        '
        Me.RecordButton.BackColor = System.Drawing.Color.Red
        Me.RecordButton.BackgroundImage = CType(resources.GetObject("RecordButton.BackgroundImage"), System.Drawing.Image)
        Me.RecordButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecordButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecordButton.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordButton.ForeColor = System.Drawing.Color.White
        Me.RecordButton.Location = New System.Drawing.Point(580, 547)
        Me.RecordButton.Name = "RecordButton"
        Me.RecordButton.Size = New System.Drawing.Size(0, 0)
        Me.RecordButton.TabIndex = 997
        Me.RecordButton.Text = "Rec"
        Me.RecordButton.UseVisualStyleBackColor = False
        Me.RecordButton.Visible = False
        '
        'ProgressBar16
        '
        Me.ProgressBar16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar16.Location = New System.Drawing.Point(1, 122)
        Me.ProgressBar16.MarqueeAnimationSpeed = 1000
        Me.ProgressBar16.Maximum = 1000000
        Me.ProgressBar16.Name = "ProgressBar16"
        Me.ProgressBar16.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar16.Step = 1
        Me.ProgressBar16.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar16.TabIndex = 1424
        Me.ToolTip1.SetToolTip(Me.ProgressBar16, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección.")
        '
        'ProgressBar17
        '
        Me.ProgressBar17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar17.Location = New System.Drawing.Point(1, 174)
        Me.ProgressBar17.MarqueeAnimationSpeed = 1000
        Me.ProgressBar17.Maximum = 1000000
        Me.ProgressBar17.Name = "ProgressBar17"
        Me.ProgressBar17.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar17.Step = 1
        Me.ProgressBar17.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar17.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.ProgressBar17, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar18
        '
        Me.ProgressBar18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar18.Location = New System.Drawing.Point(1, 226)
        Me.ProgressBar18.MarqueeAnimationSpeed = 1000
        Me.ProgressBar18.Maximum = 1000000
        Me.ProgressBar18.Name = "ProgressBar18"
        Me.ProgressBar18.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar18.Step = 1
        Me.ProgressBar18.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar18.TabIndex = 1598
        Me.ToolTip2.SetToolTip(Me.ProgressBar18, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar19
        '
        Me.ProgressBar19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar19.Location = New System.Drawing.Point(1, 278)
        Me.ProgressBar19.MarqueeAnimationSpeed = 1000
        Me.ProgressBar19.Maximum = 1000000
        Me.ProgressBar19.Name = "ProgressBar19"
        Me.ProgressBar19.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar19.Step = 1
        Me.ProgressBar19.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar19.TabIndex = 1599
        Me.ToolTip2.SetToolTip(Me.ProgressBar19, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar20
        '
        Me.ProgressBar20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar20.Location = New System.Drawing.Point(1, 330)
        Me.ProgressBar20.MarqueeAnimationSpeed = 1000
        Me.ProgressBar20.Maximum = 1000000
        Me.ProgressBar20.Name = "ProgressBar20"
        Me.ProgressBar20.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar20.Step = 1
        Me.ProgressBar20.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar20.TabIndex = 1600
        Me.ToolTip2.SetToolTip(Me.ProgressBar20, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar21
        '
        Me.ProgressBar21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar21.Location = New System.Drawing.Point(1, 382)
        Me.ProgressBar21.MarqueeAnimationSpeed = 1000
        Me.ProgressBar21.Maximum = 1000000
        Me.ProgressBar21.Name = "ProgressBar21"
        Me.ProgressBar21.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar21.Step = 1
        Me.ProgressBar21.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar21.TabIndex = 1601
        '
        'ProgressBar22
        '
        Me.ProgressBar22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar22.Location = New System.Drawing.Point(1, 434)
        Me.ProgressBar22.MarqueeAnimationSpeed = 1000
        Me.ProgressBar22.Maximum = 1000000
        Me.ProgressBar22.Name = "ProgressBar22"
        Me.ProgressBar22.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar22.Step = 1
        Me.ProgressBar22.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar22.TabIndex = 1602
        Me.ToolTip2.SetToolTip(Me.ProgressBar22, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar23
        '
        Me.ProgressBar23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ProgressBar23.Location = New System.Drawing.Point(1, 486)
        Me.ProgressBar23.MarqueeAnimationSpeed = 1000
        Me.ProgressBar23.Maximum = 1000000
        Me.ProgressBar23.Name = "ProgressBar23"
        Me.ProgressBar23.Size = New System.Drawing.Size(856, 49)
        Me.ProgressBar23.Step = 1
        Me.ProgressBar23.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar23.TabIndex = 1603
        Me.ToolTip2.SetToolTip(Me.ProgressBar23, "Selection Status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Estado de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayYourNamePanel
        '
        Me.PlayYourNamePanel.BackColor = System.Drawing.Color.Black
        Me.PlayYourNamePanel.BackgroundImage = My.Resources.Resources.sil003408
        Me.PlayYourNamePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PlayYourNamePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PlayYourNamePanel.Controls.Add(Me.Label220)
        Me.PlayYourNamePanel.Controls.Add(Me.Button3)
        Me.PlayYourNamePanel.Controls.Add(Me.JunkGroupBoxForPlayNamesP)
        Me.PlayYourNamePanel.Controls.Add(Me.PictureBox5)
        Me.PlayYourNamePanel.Controls.Add(Me.Label389)
        Me.PlayYourNamePanel.Controls.Add(Me.Label388)
        Me.PlayYourNamePanel.Controls.Add(Me.Button53)
        Me.PlayYourNamePanel.Controls.Add(Me.playrepAutomatic)
        Me.PlayYourNamePanel.Controls.Add(Me.soundsel3)
        Me.PlayYourNamePanel.Controls.Add(Me.soundsel2)
        Me.PlayYourNamePanel.Controls.Add(Me.soundsel1)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox26)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox25)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox24)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox23)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox22)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox21)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox20)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox19)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox18)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox17)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox16)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox15)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox14)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox13)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox12)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox11)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox10)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox9)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox8)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox7)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox1)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox6)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox5)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox4)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox3)
        Me.PlayYourNamePanel.Controls.Add(Me.ComboBox2)
        Me.PlayYourNamePanel.Controls.Add(Me.sb26)
        Me.PlayYourNamePanel.Controls.Add(Me.sb25)
        Me.PlayYourNamePanel.Controls.Add(Me.sb24)
        Me.PlayYourNamePanel.Controls.Add(Me.sb23)
        Me.PlayYourNamePanel.Controls.Add(Me.sb22)
        Me.PlayYourNamePanel.Controls.Add(Me.sb21)
        Me.PlayYourNamePanel.Controls.Add(Me.sb20)
        Me.PlayYourNamePanel.Controls.Add(Me.sb19)
        Me.PlayYourNamePanel.Controls.Add(Me.sb18)
        Me.PlayYourNamePanel.Controls.Add(Me.sb17)
        Me.PlayYourNamePanel.Controls.Add(Me.sb16)
        Me.PlayYourNamePanel.Controls.Add(Me.sb15)
        Me.PlayYourNamePanel.Controls.Add(Me.sb14)
        Me.PlayYourNamePanel.Controls.Add(Me.sb13)
        Me.PlayYourNamePanel.Controls.Add(Me.sb12)
        Me.PlayYourNamePanel.Controls.Add(Me.sb11)
        Me.PlayYourNamePanel.Controls.Add(Me.sb10)
        Me.PlayYourNamePanel.Controls.Add(Me.sb9)
        Me.PlayYourNamePanel.Controls.Add(Me.sb8)
        Me.PlayYourNamePanel.Controls.Add(Me.sb7)
        Me.PlayYourNamePanel.Controls.Add(Me.sb6)
        Me.PlayYourNamePanel.Controls.Add(Me.sb5)
        Me.PlayYourNamePanel.Controls.Add(Me.sb4)
        Me.PlayYourNamePanel.Controls.Add(Me.sb3)
        Me.PlayYourNamePanel.Controls.Add(Me.sb2)
        Me.PlayYourNamePanel.Controls.Add(Me.sb1)
        Me.PlayYourNamePanel.Controls.Add(Me.RunPlayName)
        Me.PlayYourNamePanel.Controls.Add(Me.Label386)
        Me.PlayYourNamePanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PlayYourNamePanel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayYourNamePanel.Location = New System.Drawing.Point(129, 105)
        Me.PlayYourNamePanel.Name = "PlayYourNamePanel"
        Me.PlayYourNamePanel.Size = New System.Drawing.Size(0, 426)
        Me.PlayYourNamePanel.TabIndex = 1194
        Me.ToolTip2.SetToolTip(Me.PlayYourNamePanel, "Enter Your Name." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Su Nombre.")
        Me.PlayYourNamePanel.Visible = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(233, 11)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(134, 22)
        Me.Label220.TabIndex = 1593
        Me.Label220.Text = "Play your Name"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.Label220, "Sonar su Nombre." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(0, 21)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(599, 3)
        Me.Button3.TabIndex = 1751
        Me.Button3.UseVisualStyleBackColor = True
        '
        'JunkGroupBoxForPlayNamesP
        '
        Me.JunkGroupBoxForPlayNamesP.Location = New System.Drawing.Point(23, 163)
        Me.JunkGroupBoxForPlayNamesP.Name = "JunkGroupBoxForPlayNamesP"
        Me.JunkGroupBoxForPlayNamesP.Size = New System.Drawing.Size(0, 0)
        Me.JunkGroupBoxForPlayNamesP.TabIndex = 1595
        Me.JunkGroupBoxForPlayNamesP.TabStop = False
        Me.JunkGroupBoxForPlayNamesP.Text = "JunkStuff"
        Me.JunkGroupBoxForPlayNamesP.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.power_off
        Me.PictureBox5.Location = New System.Drawing.Point(288, 394)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 1594
        Me.PictureBox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox5, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.BackColor = System.Drawing.Color.Transparent
        Me.Label389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label389.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.White
        Me.Label389.Location = New System.Drawing.Point(260, 331)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(66, 15)
        Me.Label389.TabIndex = 1565
        Me.Label389.Text = "Click to Run:"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label388.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label388.Location = New System.Drawing.Point(260, 223)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(83, 15)
        Me.Label388.TabIndex = 1564
        Me.Label388.Text = "Choose Options:"
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Maroon
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.Location = New System.Drawing.Point(2, 154)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(595, 1)
        Me.Button53.TabIndex = 1563
        Me.Button53.UseVisualStyleBackColor = False
        '
        'playrepAutomatic
        '
        Me.playrepAutomatic.AutoSize = True
        Me.playrepAutomatic.BackColor = System.Drawing.Color.Transparent
        Me.playrepAutomatic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playrepAutomatic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playrepAutomatic.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playrepAutomatic.ForeColor = System.Drawing.Color.SaddleBrown
        Me.playrepAutomatic.Location = New System.Drawing.Point(241, 307)
        Me.playrepAutomatic.Name = "playrepAutomatic"
        Me.playrepAutomatic.Size = New System.Drawing.Size(92, 17)
        Me.playrepAutomatic.TabIndex = 1561
        Me.playrepAutomatic.Text = "Play Automatic"
        Me.playrepAutomatic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.playrepAutomatic, "Choose For Automatic Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger Para Poner En Marcha" & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Automáticamente.")
        Me.playrepAutomatic.UseVisualStyleBackColor = False
        '
        'soundsel3
        '
        Me.soundsel3.AutoSize = True
        Me.soundsel3.BackColor = System.Drawing.Color.Transparent
        Me.soundsel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.soundsel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.soundsel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundsel3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.soundsel3.Location = New System.Drawing.Point(241, 287)
        Me.soundsel3.Name = "soundsel3"
        Me.soundsel3.Size = New System.Drawing.Size(136, 17)
        Me.soundsel3.TabIndex = 1560
        Me.soundsel3.Text = "Sound Bank Selections III"
        Me.soundsel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.soundsel3, "Choose Saved Sound Bank III." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger Base de Sonidos Gu" & _
        "ardados III.")
        Me.soundsel3.UseVisualStyleBackColor = False
        '
        'soundsel2
        '
        Me.soundsel2.AutoSize = True
        Me.soundsel2.BackColor = System.Drawing.Color.Transparent
        Me.soundsel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.soundsel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.soundsel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundsel2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.soundsel2.Location = New System.Drawing.Point(241, 266)
        Me.soundsel2.Name = "soundsel2"
        Me.soundsel2.Size = New System.Drawing.Size(133, 17)
        Me.soundsel2.TabIndex = 1559
        Me.soundsel2.Text = "Sound Bank Selections II"
        Me.soundsel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.soundsel2, "Choose Saved Sound Bank II." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger Base de Sonidos Gu" & _
        "ardados II.")
        Me.soundsel2.UseVisualStyleBackColor = False
        '
        'soundsel1
        '
        Me.soundsel1.AutoSize = True
        Me.soundsel1.BackColor = System.Drawing.Color.Transparent
        Me.soundsel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.soundsel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.soundsel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundsel1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.soundsel1.Location = New System.Drawing.Point(241, 246)
        Me.soundsel1.Name = "soundsel1"
        Me.soundsel1.Size = New System.Drawing.Size(130, 17)
        Me.soundsel1.TabIndex = 1558
        Me.soundsel1.Text = "Sound Bank Selections I"
        Me.soundsel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.soundsel1, "Choose Saved Sound Bank I." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger Base de Sonidos Gu" & _
        "ardados I.")
        Me.soundsel1.UseVisualStyleBackColor = False
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(573, 102)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox26.TabIndex = 1557
        Me.ToolTip1.SetToolTip(Me.ComboBox26, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(550, 102)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox25.TabIndex = 1556
        Me.ToolTip1.SetToolTip(Me.ComboBox25, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(527, 102)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox24.TabIndex = 1555
        Me.ToolTip1.SetToolTip(Me.ComboBox24, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(504, 102)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox23.TabIndex = 1554
        Me.ToolTip1.SetToolTip(Me.ComboBox23, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(482, 102)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox22.TabIndex = 1553
        Me.ToolTip1.SetToolTip(Me.ComboBox22, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(460, 102)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox21.TabIndex = 1552
        Me.ToolTip1.SetToolTip(Me.ComboBox21, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(437, 102)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox20.TabIndex = 1551
        Me.ToolTip1.SetToolTip(Me.ComboBox20, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(415, 102)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox19.TabIndex = 1550
        Me.ToolTip1.SetToolTip(Me.ComboBox19, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(392, 102)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox18.TabIndex = 1549
        Me.ToolTip1.SetToolTip(Me.ComboBox18, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(369, 102)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox17.TabIndex = 1548
        Me.ToolTip1.SetToolTip(Me.ComboBox17, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(347, 102)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox16.TabIndex = 1547
        Me.ToolTip1.SetToolTip(Me.ComboBox16, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(324, 102)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox15.TabIndex = 1546
        Me.ToolTip1.SetToolTip(Me.ComboBox15, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(302, 102)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox14.TabIndex = 1545
        Me.ToolTip1.SetToolTip(Me.ComboBox14, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(279, 102)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox13.TabIndex = 1544
        Me.ToolTip1.SetToolTip(Me.ComboBox13, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(257, 102)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox12.TabIndex = 1543
        Me.ToolTip1.SetToolTip(Me.ComboBox12, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(234, 102)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox11.TabIndex = 1542
        Me.ToolTip1.SetToolTip(Me.ComboBox11, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(211, 102)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox10.TabIndex = 1541
        Me.ToolTip1.SetToolTip(Me.ComboBox10, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(188, 102)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox9.TabIndex = 1540
        Me.ToolTip1.SetToolTip(Me.ComboBox9, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(165, 102)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox8.TabIndex = 1539
        Me.ToolTip1.SetToolTip(Me.ComboBox8, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(143, 102)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox7.TabIndex = 1538
        Me.ToolTip1.SetToolTip(Me.ComboBox7, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 102)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox1.TabIndex = 1532
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(120, 102)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox6.TabIndex = 1537
        Me.ToolTip1.SetToolTip(Me.ComboBox6, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(98, 102)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox5.TabIndex = 1536
        Me.ToolTip1.SetToolTip(Me.ComboBox5, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(75, 102)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox4.TabIndex = 1535
        Me.ToolTip1.SetToolTip(Me.ComboBox4, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(52, 102)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox3.TabIndex = 1534
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(29, 102)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(20, 21)
        Me.ComboBox2.TabIndex = 1533
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb26
        '
        Me.sb26.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb26.ForeColor = System.Drawing.Color.White
        Me.sb26.Location = New System.Drawing.Point(573, 80)
        Me.sb26.MaxLength = 1
        Me.sb26.Name = "sb26"
        Me.sb26.Size = New System.Drawing.Size(20, 21)
        Me.sb26.TabIndex = 1531
        Me.sb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb26, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb25
        '
        Me.sb25.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb25.ForeColor = System.Drawing.Color.White
        Me.sb25.Location = New System.Drawing.Point(550, 80)
        Me.sb25.MaxLength = 1
        Me.sb25.Name = "sb25"
        Me.sb25.Size = New System.Drawing.Size(20, 21)
        Me.sb25.TabIndex = 1530
        Me.sb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb25, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb24
        '
        Me.sb24.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb24.ForeColor = System.Drawing.Color.White
        Me.sb24.Location = New System.Drawing.Point(527, 80)
        Me.sb24.MaxLength = 1
        Me.sb24.Name = "sb24"
        Me.sb24.Size = New System.Drawing.Size(20, 21)
        Me.sb24.TabIndex = 1529
        Me.sb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb24, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb23
        '
        Me.sb23.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb23.ForeColor = System.Drawing.Color.White
        Me.sb23.Location = New System.Drawing.Point(504, 80)
        Me.sb23.MaxLength = 1
        Me.sb23.Name = "sb23"
        Me.sb23.Size = New System.Drawing.Size(20, 21)
        Me.sb23.TabIndex = 1528
        Me.sb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb23, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb22
        '
        Me.sb22.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb22.ForeColor = System.Drawing.Color.White
        Me.sb22.Location = New System.Drawing.Point(482, 80)
        Me.sb22.MaxLength = 1
        Me.sb22.Name = "sb22"
        Me.sb22.Size = New System.Drawing.Size(20, 21)
        Me.sb22.TabIndex = 1527
        Me.sb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb22, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb21
        '
        Me.sb21.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb21.ForeColor = System.Drawing.Color.White
        Me.sb21.Location = New System.Drawing.Point(460, 80)
        Me.sb21.MaxLength = 1
        Me.sb21.Name = "sb21"
        Me.sb21.Size = New System.Drawing.Size(20, 21)
        Me.sb21.TabIndex = 1526
        Me.sb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
