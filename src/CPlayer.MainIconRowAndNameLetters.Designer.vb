Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart74()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        '
        'sb21
        '
        Me.ToolTip1.SetToolTip(Me.sb21, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb20
        '
        Me.sb20.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb20.ForeColor = System.Drawing.Color.White
        Me.sb20.Location = New System.Drawing.Point(437, 80)
        Me.sb20.MaxLength = 1
        Me.sb20.Name = "sb20"
        Me.sb20.Size = New System.Drawing.Size(20, 21)
        Me.sb20.TabIndex = 1525
        Me.sb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb20, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb19
        '
        Me.sb19.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb19.ForeColor = System.Drawing.Color.White
        Me.sb19.Location = New System.Drawing.Point(415, 80)
        Me.sb19.MaxLength = 1
        Me.sb19.Name = "sb19"
        Me.sb19.Size = New System.Drawing.Size(20, 21)
        Me.sb19.TabIndex = 1524
        Me.sb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb19, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb18
        '
        Me.sb18.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb18.ForeColor = System.Drawing.Color.White
        Me.sb18.Location = New System.Drawing.Point(392, 80)
        Me.sb18.MaxLength = 1
        Me.sb18.Name = "sb18"
        Me.sb18.Size = New System.Drawing.Size(20, 21)
        Me.sb18.TabIndex = 1523
        Me.sb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb18, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb17
        '
        Me.sb17.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb17.ForeColor = System.Drawing.Color.White
        Me.sb17.Location = New System.Drawing.Point(369, 80)
        Me.sb17.MaxLength = 1
        Me.sb17.Name = "sb17"
        Me.sb17.Size = New System.Drawing.Size(20, 21)
        Me.sb17.TabIndex = 1522
        Me.sb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb17, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb16
        '
        Me.sb16.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb16.ForeColor = System.Drawing.Color.White
        Me.sb16.Location = New System.Drawing.Point(347, 80)
        Me.sb16.MaxLength = 1
        Me.sb16.Name = "sb16"
        Me.sb16.Size = New System.Drawing.Size(20, 21)
        Me.sb16.TabIndex = 1521
        Me.sb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb16, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb15
        '
        Me.sb15.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb15.ForeColor = System.Drawing.Color.White
        Me.sb15.Location = New System.Drawing.Point(324, 80)
        Me.sb15.MaxLength = 1
        Me.sb15.Name = "sb15"
        Me.sb15.Size = New System.Drawing.Size(20, 21)
        Me.sb15.TabIndex = 1520
        Me.sb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb15, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb14
        '
        Me.sb14.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb14.ForeColor = System.Drawing.Color.White
        Me.sb14.Location = New System.Drawing.Point(302, 80)
        Me.sb14.MaxLength = 1
        Me.sb14.Name = "sb14"
        Me.sb14.Size = New System.Drawing.Size(20, 21)
        Me.sb14.TabIndex = 1519
        Me.sb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb14, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb13
        '
        Me.sb13.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb13.ForeColor = System.Drawing.Color.White
        Me.sb13.Location = New System.Drawing.Point(279, 80)
        Me.sb13.MaxLength = 1
        Me.sb13.Name = "sb13"
        Me.sb13.Size = New System.Drawing.Size(20, 21)
        Me.sb13.TabIndex = 1518
        Me.sb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb13, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb12
        '
        Me.sb12.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb12.ForeColor = System.Drawing.Color.White
        Me.sb12.Location = New System.Drawing.Point(257, 80)
        Me.sb12.MaxLength = 1
        Me.sb12.Name = "sb12"
        Me.sb12.Size = New System.Drawing.Size(20, 21)
        Me.sb12.TabIndex = 1517
        Me.sb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb12, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb11
        '
        Me.sb11.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb11.ForeColor = System.Drawing.Color.White
        Me.sb11.Location = New System.Drawing.Point(234, 80)
        Me.sb11.MaxLength = 1
        Me.sb11.Name = "sb11"
        Me.sb11.Size = New System.Drawing.Size(20, 21)
        Me.sb11.TabIndex = 1516
        Me.sb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb11, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb10
        '
        Me.sb10.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb10.ForeColor = System.Drawing.Color.White
        Me.sb10.Location = New System.Drawing.Point(211, 80)
        Me.sb10.MaxLength = 1
        Me.sb10.Name = "sb10"
        Me.sb10.Size = New System.Drawing.Size(20, 21)
        Me.sb10.TabIndex = 1515
        Me.sb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb10, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb9
        '
        Me.sb9.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb9.ForeColor = System.Drawing.Color.White
        Me.sb9.Location = New System.Drawing.Point(188, 80)
        Me.sb9.MaxLength = 1
        Me.sb9.Name = "sb9"
        Me.sb9.Size = New System.Drawing.Size(20, 21)
        Me.sb9.TabIndex = 1514
        Me.sb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb9, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb8
        '
        Me.sb8.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb8.ForeColor = System.Drawing.Color.White
        Me.sb8.Location = New System.Drawing.Point(165, 80)
        Me.sb8.MaxLength = 1
        Me.sb8.Name = "sb8"
        Me.sb8.Size = New System.Drawing.Size(20, 21)
        Me.sb8.TabIndex = 1513
        Me.sb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb8, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb7
        '
        Me.sb7.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb7.ForeColor = System.Drawing.Color.White
        Me.sb7.Location = New System.Drawing.Point(143, 80)
        Me.sb7.MaxLength = 1
        Me.sb7.Name = "sb7"
        Me.sb7.Size = New System.Drawing.Size(20, 21)
        Me.sb7.TabIndex = 1512
        Me.sb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb7, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb6
        '
        Me.sb6.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb6.ForeColor = System.Drawing.Color.White
        Me.sb6.Location = New System.Drawing.Point(120, 80)
        Me.sb6.MaxLength = 1
        Me.sb6.Name = "sb6"
        Me.sb6.Size = New System.Drawing.Size(20, 21)
        Me.sb6.TabIndex = 1511
        Me.sb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb6, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb5
        '
        Me.sb5.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb5.ForeColor = System.Drawing.Color.White
        Me.sb5.Location = New System.Drawing.Point(98, 80)
        Me.sb5.MaxLength = 1
        Me.sb5.Name = "sb5"
        Me.sb5.Size = New System.Drawing.Size(20, 21)
        Me.sb5.TabIndex = 1510
        Me.sb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb5, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb4
        '
        Me.sb4.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb4.ForeColor = System.Drawing.Color.White
        Me.sb4.Location = New System.Drawing.Point(75, 80)
        Me.sb4.MaxLength = 1
        Me.sb4.Name = "sb4"
        Me.sb4.Size = New System.Drawing.Size(20, 21)
        Me.sb4.TabIndex = 1509
        Me.sb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb4, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb3
        '
        Me.sb3.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb3.ForeColor = System.Drawing.Color.White
        Me.sb3.Location = New System.Drawing.Point(52, 80)
        Me.sb3.MaxLength = 1
        Me.sb3.Name = "sb3"
        Me.sb3.Size = New System.Drawing.Size(20, 21)
        Me.sb3.TabIndex = 1508
        Me.sb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb3, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb2
        '
        Me.sb2.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb2.ForeColor = System.Drawing.Color.White
        Me.sb2.Location = New System.Drawing.Point(29, 80)
        Me.sb2.MaxLength = 1
        Me.sb2.Name = "sb2"
        Me.sb2.Size = New System.Drawing.Size(20, 21)
        Me.sb2.TabIndex = 1507
        Me.sb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb2, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'sb1
        '
        Me.sb1.AutoCompleteCustomSource.AddRange(New String() {"A", "B", "C", "D", "E", "F", "G"})
        Me.sb1.BackColor = System.Drawing.SystemColors.GrayText
        Me.sb1.ForeColor = System.Drawing.Color.White
        Me.sb1.Location = New System.Drawing.Point(6, 80)
        Me.sb1.MaxLength = 1
        Me.sb1.Name = "sb1"
        Me.sb1.Size = New System.Drawing.Size(20, 21)
        Me.sb1.TabIndex = 1506
        Me.sb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.sb1, "Choose a Letter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoger una Letra.")
        '
        'RunPlayName
        '
        Me.RunPlayName.BackColor = System.Drawing.Color.Transparent
        Me.RunPlayName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RunPlayName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunPlayName.Image = My.Resources.Resources.hand_point
        Me.RunPlayName.Location = New System.Drawing.Point(331, 330)
        Me.RunPlayName.Name = "RunPlayName"
        Me.RunPlayName.Size = New System.Drawing.Size(16, 16)
        Me.RunPlayName.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RunPlayName.TabIndex = 1499
        Me.RunPlayName.TabStop = False
        Me.ToolTip2.SetToolTip(Me.RunPlayName, "Run." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejecutar.")
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.BackColor = System.Drawing.Color.Transparent
        Me.Label386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label386.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.White
        Me.Label386.Location = New System.Drawing.Point(257, 43)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(92, 18)
        Me.Label386.TabIndex = 1500
        Me.Label386.Text = "Enter a Name"
        Me.ToolTip2.SetToolTip(Me.Label386, "Entrar un Nombre." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DjPicbox8
        '
        Me.DjPicbox8.BackColor = System.Drawing.Color.Black
        Me.DjPicbox8.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox8.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox8.Location = New System.Drawing.Point(493, 273)
        Me.DjPicbox8.Name = "DjPicbox8"
        Me.DjPicbox8.Size = New System.Drawing.Size(2, 102)
        Me.DjPicbox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox8.TabIndex = 923
        Me.DjPicbox8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox8, "Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 8.")
        '
        'DjPicbox7
        '
        Me.DjPicbox7.BackColor = System.Drawing.Color.Black
        Me.DjPicbox7.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox7.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox7.Location = New System.Drawing.Point(434, 329)
        Me.DjPicbox7.Name = "DjPicbox7"
        Me.DjPicbox7.Size = New System.Drawing.Size(31, 39)
        Me.DjPicbox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox7.TabIndex = 919
        Me.DjPicbox7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox7, "Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 7.")
        '
        'DjPicbox6
        '
        Me.DjPicbox6.BackColor = System.Drawing.Color.Black
        Me.DjPicbox6.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox6.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox6.Location = New System.Drawing.Point(217, 329)
        Me.DjPicbox6.Name = "DjPicbox6"
        Me.DjPicbox6.Size = New System.Drawing.Size(39, 39)
        Me.DjPicbox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox6.TabIndex = 918
        Me.DjPicbox6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox6, "Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 6.")
        '
        'DjPicbox5
        '
        Me.DjPicbox5.BackColor = System.Drawing.Color.Black
        Me.DjPicbox5.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox5.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox5.Location = New System.Drawing.Point(0, 330)
        Me.DjPicbox5.Name = "DjPicbox5"
        Me.DjPicbox5.Size = New System.Drawing.Size(0, 0)
        Me.DjPicbox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox5.TabIndex = 917
        Me.DjPicbox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox5, "Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 5.")
        '
        'DjPicbox4
        '
        Me.DjPicbox4.BackColor = System.Drawing.Color.Black
        Me.DjPicbox4.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox4.Location = New System.Drawing.Point(468, 25)
        Me.DjPicbox4.Name = "DjPicbox4"
        Me.DjPicbox4.Size = New System.Drawing.Size(213, 53)
        Me.DjPicbox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox4.TabIndex = 922
        Me.DjPicbox4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox4, "Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 4.")
        '
        'DjPicbox3
        '
        Me.DjPicbox3.BackColor = System.Drawing.Color.Black
        Me.DjPicbox3.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox3.Location = New System.Drawing.Point(434, 25)
        Me.DjPicbox3.Name = "DjPicbox3"
        Me.DjPicbox3.Size = New System.Drawing.Size(30, 30)
        Me.DjPicbox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox3.TabIndex = 916
        Me.DjPicbox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox3, "Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 3.")
        '
        'DjPicbox2
        '
        Me.DjPicbox2.BackColor = System.Drawing.Color.Black
        Me.DjPicbox2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox2.Location = New System.Drawing.Point(217, 25)
        Me.DjPicbox2.Name = "DjPicbox2"
        Me.DjPicbox2.Size = New System.Drawing.Size(17, 17)
        Me.DjPicbox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox2.TabIndex = 915
        Me.DjPicbox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox2, "Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 2.")
        '
        'DjPicbox1
        '
        Me.DjPicbox1.BackColor = System.Drawing.Color.Black
        Me.DjPicbox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DjPicbox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DjPicbox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DjPicbox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DjPicbox1.Location = New System.Drawing.Point(0, 25)
        Me.DjPicbox1.Name = "DjPicbox1"
        Me.DjPicbox1.Size = New System.Drawing.Size(0, 0)
        Me.DjPicbox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DjPicbox1.TabIndex = 870
        Me.DjPicbox1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DjPicbox1, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        '
        'PlayersMainSel
        '
        Me.PlayersMainSel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PlayersMainSel.BackgroundImage = My.Resources.Resources.Ph7
        Me.PlayersMainSel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayersMainSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayersMainSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayersMainSel.Location = New System.Drawing.Point(283, 0)
        Me.PlayersMainSel.Name = "PlayersMainSel"
        Me.PlayersMainSel.Size = New System.Drawing.Size(2, 25)
        Me.PlayersMainSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayersMainSel.TabIndex = 1493
        Me.PlayersMainSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayersMainSel, "View the Players Scenarios and Selection in the Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver" &
                " los Escenarios y Selección de los Repro" &
                "ductores  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la parte posterior.")
        '
        'eightplayerview
        '
        Me.eightplayerview.BackColor = System.Drawing.Color.Transparent
        Me.eightplayerview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eightplayerview.Image = My.Resources.Resources.application_cascade
        Me.eightplayerview.Location = New System.Drawing.Point(331, 4)
        Me.eightplayerview.Name = "eightplayerview"
        Me.eightplayerview.Size = New System.Drawing.Size(16, 16)
        Me.eightplayerview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eightplayerview.TabIndex = 1590
        Me.eightplayerview.TabStop = False
        Me.ToolTip2.SetToolTip(Me.eightplayerview, "View Eight Player Scenario." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Guión de Ocho Reproductores.")
        '
        'MiscMainSel
        '
        Me.MiscMainSel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MiscMainSel.BackgroundImage = My.Resources.Resources.Ph7
        Me.MiscMainSel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MiscMainSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiscMainSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MiscMainSel.Location = New System.Drawing.Point(631, 0)
        Me.MiscMainSel.Name = "MiscMainSel"
        Me.MiscMainSel.Size = New System.Drawing.Size(9, 25)
        Me.MiscMainSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MiscMainSel.TabIndex = 1491
        Me.MiscMainSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MiscMainSel, resources.GetString("MiscMainSel.ToolTip"))
        '
        'ConfigMainSel
        '
        Me.ConfigMainSel.BackColor = System.Drawing.Color.Black
        Me.ConfigMainSel.BackgroundImage = My.Resources.Resources.Ph7
        Me.ConfigMainSel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ConfigMainSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfigMainSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConfigMainSel.Location = New System.Drawing.Point(129, 0)
        Me.ConfigMainSel.Name = "ConfigMainSel"
        Me.ConfigMainSel.Size = New System.Drawing.Size(9, 25)
        Me.ConfigMainSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ConfigMainSel.TabIndex = 1490
        Me.ConfigMainSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ConfigMainSel, "View the Action Functions Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controls in the Back." &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver los Controles de la Configu" &
        "ración de Acciones y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Funciones en la parte posterior.")
        '
        'PicturesMainSel
        '
        Me.PicturesMainSel.BackColor = System.Drawing.Color.Black
        Me.PicturesMainSel.BackgroundImage = My.Resources.Resources.Ph7
        Me.PicturesMainSel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturesMainSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturesMainSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicturesMainSel.Location = New System.Drawing.Point(0, 0)
        Me.PicturesMainSel.Name = "PicturesMainSel"
        Me.PicturesMainSel.Size = New System.Drawing.Size(7, 25)
        Me.PicturesMainSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturesMainSel.TabIndex = 1489
        Me.PicturesMainSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicturesMainSel, "View the Pictures Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controls in the Back." &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver los Controles de Configu" &
        "ración de fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la parte posterior.")
        '
        'HelpMainSel
        '
        Me.HelpMainSel.BackColor = System.Drawing.Color.Black
        Me.HelpMainSel.BackgroundImage = My.Resources.Resources.Ph7
        Me.HelpMainSel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpMainSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpMainSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpMainSel.Location = New System.Drawing.Point(792, 0)
        Me.HelpMainSel.Name = "HelpMainSel"
        Me.HelpMainSel.Size = New System.Drawing.Size(8, 25)
        Me.HelpMainSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpMainSel.TabIndex = 1492
        Me.HelpMainSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HelpMainSel, "View the Play Names / Assign Names Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controls in the Back" &
        "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver los Controles de Config" &
        "uración de los Nombres" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Asignación de Sonidos en la parte posterior.")
        '
        'MenuStrip2Close
        '
        Me.MenuStrip2Close.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip2Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuStrip2Close.Image = My.Resources.Resources.power_off
        Me.MenuStrip2Close.Location = New System.Drawing.Point(844, 611)
        Me.MenuStrip2Close.Name = "MenuStrip2Close"
        Me.MenuStrip2Close.Size = New System.Drawing.Size(16, 16)
        Me.MenuStrip2Close.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MenuStrip2Close.TabIndex = 1501
        Me.MenuStrip2Close.TabStop = False
        Me.MenuStrip2Close.Visible = False
        '
        'IconProfSelect
        '
        Me.IconProfSelect.BackColor = System.Drawing.Color.Black
        Me.IconProfSelect.BackgroundImage = My.Resources.Resources.Ph7
        Me.IconProfSelect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IconProfSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IconProfSelect.Cursor = System.Windows.Forms.Cursors.Cross
        Me.IconProfSelect.Location = New System.Drawing.Point(738, 3)
        Me.IconProfSelect.Name = "IconProfSelect"
        Me.IconProfSelect.Size = New System.Drawing.Size(46, 17)
        Me.IconProfSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IconProfSelect.TabIndex = 1497
        Me.IconProfSelect.TabStop = False
        Me.ToolTip2.SetToolTip(Me.IconProfSelect, "View the Players Selections Playlists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar" &
        " los listados de Selecciones de los Reproductores.")
        '
        'cmChangeSz2
        '
        Me.cmChangeSz2.BackColor = System.Drawing.Color.Black
        Me.cmChangeSz2.BackgroundImage = My.Resources.Resources.Ph7
        Me.cmChangeSz2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmChangeSz2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmChangeSz2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmChangeSz2.Location = New System.Drawing.Point(579, 3)
        Me.cmChangeSz2.Name = "cmChangeSz2"
        Me.cmChangeSz2.Size = New System.Drawing.Size(46, 17)
        Me.cmChangeSz2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmChangeSz2.TabIndex = 1496
        Me.cmChangeSz2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.cmChangeSz2, "View Players Video Screens." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver la" &
        "s Pantallas de Video de los Reproductores.")
        '
        'cmChangeSz
        '
        Me.cmChangeSz.BackColor = System.Drawing.Color.Black
        Me.cmChangeSz.BackgroundImage = My.Resources.Resources.Ph7
        Me.cmChangeSz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmChangeSz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmChangeSz.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmChangeSz.Location = New System.Drawing.Point(232, 3)
        Me.cmChangeSz.Name = "cmChangeSz"
        Me.cmChangeSz.Size = New System.Drawing.Size(46, 17)
        Me.cmChangeSz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmChangeSz.TabIndex = 1495
        Me.cmChangeSz.TabStop = False
        Me.ToolTip2.SetToolTip(Me.cmChangeSz, "Hide the Players Video Screens." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Panta" &
        "llas de Video de los Reproductores.")
        '
        'IconSimpSelect
        '
        Me.IconSimpSelect.BackColor = System.Drawing.Color.Black
        Me.IconSimpSelect.BackgroundImage = My.Resources.Resources.Ph7
        Me.IconSimpSelect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IconSimpSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IconSimpSelect.Cursor = System.Windows.Forms.Cursors.Cross
        Me.IconSimpSelect.Location = New System.Drawing.Point(78, 3)
        Me.IconSimpSelect.Name = "IconSimpSelect"
        Me.IconSimpSelect.Size = New System.Drawing.Size(46, 17)
        Me.IconSimpSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IconSimpSelect.TabIndex = 1494
        Me.IconSimpSelect.TabStop = False
        Me.ToolTip2.SetToolTip(Me.IconSimpSelect, "Hide Selections Playlists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el " &
        "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayNamePanelAccess
        '
        Me.PlayNamePanelAccess.BackColor = System.Drawing.Color.Transparent
        Me.PlayNamePanelAccess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayNamePanelAccess.Image = My.Resources.Resources.magicwand
        Me.PlayNamePanelAccess.Location = New System.Drawing.Point(800, 4)
        Me.PlayNamePanelAccess.Name = "PlayNamePanelAccess"
        Me.PlayNamePanelAccess.Size = New System.Drawing.Size(16, 16)
        Me.PlayNamePanelAccess.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayNamePanelAccess.TabIndex = 1488
        Me.PlayNamePanelAccess.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlayNamePanelAccess, "Access the Play Names Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar" &
        " el Panel de Sonar Nombres." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ViewPlayNamesPnl
        '
        Me.ViewPlayNamesPnl.BackColor = System.Drawing.Color.Transparent
        Me.ViewPlayNamesPnl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewPlayNamesPnl.Image = My.Resources.Resources.music
        Me.ViewPlayNamesPnl.Location = New System.Drawing.Point(824, 4)
        Me.ViewPlayNamesPnl.Name = "ViewPlayNamesPnl"
        Me.ViewPlayNamesPnl.Size = New System.Drawing.Size(16, 16)
        Me.ViewPlayNamesPnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewPlayNamesPnl.TabIndex = 1479
        Me.ViewPlayNamesPnl.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewPlayNamesPnl, "Access the Play Names Configuration Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesa" &
        "r el Panel de Configuración de Sonar Nombres.")
        '
        'StopIconMoving
        '
        Me.StopIconMoving.BackColor = System.Drawing.Color.Transparent
        Me.StopIconMoving.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopIconMoving.Image = My.Resources.Resources.zone
        Me.StopIconMoving.Location = New System.Drawing.Point(712, 4)
        Me.StopIconMoving.Name = "StopIconMoving"
        Me.StopIconMoving.Size = New System.Drawing.Size(16, 16)
        Me.StopIconMoving.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopIconMoving.TabIndex = 1478
        Me.StopIconMoving.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StopIconMoving, "Reset Icons Controls to Normal State." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetea" &
        "r los Iconos de los Controles a su Estado Normal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SongFunctionAccessMnu
        '
        Me.SongFunctionAccessMnu.BackColor = System.Drawing.Color.Transparent
        Me.SongFunctionAccessMnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SongFunctionAccessMnu.Image = My.Resources.Resources.application_lightning
        Me.SongFunctionAccessMnu.Location = New System.Drawing.Point(208, 4)
        Me.SongFunctionAccessMnu.Name = "SongFunctionAccessMnu"
        Me.SongFunctionAccessMnu.Size = New System.Drawing.Size(16, 16)
        Me.SongFunctionAccessMnu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SongFunctionAccessMnu.TabIndex = 1225
        Me.SongFunctionAccessMnu.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SongFunctionAccessMnu, "Access the Functions Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar " &
        "el Panel de Funciones.")
        '
        'playbview8
        '
        Me.playbview8.BackColor = System.Drawing.Color.Transparent
        Me.playbview8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview8.Image = My.Resources.Resources.user_silhouette
        Me.playbview8.Location = New System.Drawing.Point(555, 4)
        Me.playbview8.Name = "playbview8"
        Me.playbview8.Size = New System.Drawing.Size(16, 16)
        Me.playbview8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview8.TabIndex = 1224
        Me.playbview8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview8, "View Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 8.")
        '
        'playbview7
        '
        Me.playbview7.BackColor = System.Drawing.Color.Transparent
        Me.playbview7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview7.Image = My.Resources.Resources.user_business_boss
        Me.playbview7.Location = New System.Drawing.Point(527, 4)
        Me.playbview7.Name = "playbview7"
        Me.playbview7.Size = New System.Drawing.Size(16, 16)
        Me.playbview7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview7.TabIndex = 1223
        Me.playbview7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview7, "View Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 7.")
        '
        'playbview6
        '
        Me.playbview6.BackColor = System.Drawing.Color.Transparent
        Me.playbview6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview6.Image = My.Resources.Resources.user_thief_baldie
        Me.playbview6.Location = New System.Drawing.Point(498, 4)
        Me.playbview6.Name = "playbview6"
        Me.playbview6.Size = New System.Drawing.Size(16, 16)
        Me.playbview6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview6.TabIndex = 1222
        Me.playbview6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview6, "View Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 6.")
        '
        'playbview5
        '
        Me.playbview5.BackColor = System.Drawing.Color.Transparent
        Me.playbview5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview5.Image = My.Resources.Resources.user_thief
        Me.playbview5.Location = New System.Drawing.Point(469, 4)
        Me.playbview5.Name = "playbview5"
        Me.playbview5.Size = New System.Drawing.Size(16, 16)
        Me.playbview5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview5.TabIndex = 1221
        Me.playbview5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview5, "View Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 5.")
        '
        'playbview4
        '
        Me.playbview4.BackColor = System.Drawing.Color.Transparent
        Me.playbview4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview4.Image = My.Resources.Resources.user_black_female
        Me.playbview4.Location = New System.Drawing.Point(442, 4)
        Me.playbview4.Name = "playbview4"
        Me.playbview4.Size = New System.Drawing.Size(16, 16)
        Me.playbview4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview4.TabIndex = 1220
        Me.playbview4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview4, "View Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 4.")
        '
        'playbview3
        '
        Me.playbview3.BackColor = System.Drawing.Color.Transparent
        Me.playbview3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview3.Image = My.Resources.Resources.user_business
        Me.playbview3.Location = New System.Drawing.Point(412, 4)
        Me.playbview3.Name = "playbview3"
        Me.playbview3.Size = New System.Drawing.Size(16, 16)
        Me.playbview3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview3.TabIndex = 1219
        Me.playbview3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview3, "View Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 3.")
        '
        'playbview2
        '
        Me.playbview2.BackColor = System.Drawing.Color.Transparent
        Me.playbview2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview2.Image = My.Resources.Resources.user_female
        Me.playbview2.Location = New System.Drawing.Point(386, 4)
        Me.playbview2.Name = "playbview2"
        Me.playbview2.Size = New System.Drawing.Size(16, 16)
        Me.playbview2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview2.TabIndex = 1218
        Me.playbview2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview2, "View Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 2.")
        '
        'playbview1
        '
        Me.playbview1.BackColor = System.Drawing.Color.Transparent
        Me.playbview1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playbview1.Image = My.Resources.Resources.user
        Me.playbview1.Location = New System.Drawing.Point(358, 4)
        Me.playbview1.Name = "playbview1"
        Me.playbview1.Size = New System.Drawing.Size(16, 16)
        Me.playbview1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playbview1.TabIndex = 1217
        Me.playbview1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playbview1, "View Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Reproductor 1.")
        '
        'twoplayerview
        '
        Me.twoplayerview.BackColor = System.Drawing.Color.Transparent
        Me.twoplayerview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twoplayerview.Image = My.Resources.Resources.application_double
        Me.twoplayerview.Location = New System.Drawing.Point(307, 4)
        Me.twoplayerview.Name = "twoplayerview"
        Me.twoplayerview.Size = New System.Drawing.Size(16, 16)
        Me.twoplayerview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.twoplayerview.TabIndex = 1215
        Me.twoplayerview.TabStop = False
        Me.ToolTip2.SetToolTip(Me.twoplayerview, "View Two Player Scenario." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Gu" &
        "ión de dos Reproductores.")
        '
        'oneplayerview
        '
        Me.oneplayerview.BackColor = System.Drawing.Color.Transparent
        Me.oneplayerview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oneplayerview.Image = My.Resources.Resources.application
        Me.oneplayerview.Location = New System.Drawing.Point(283, 4)
        Me.oneplayerview.Name = "oneplayerview"
        Me.oneplayerview.Size = New System.Drawing.Size(16, 16)
        Me.oneplayerview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oneplayerview.TabIndex = 1214
        Me.oneplayerview.TabStop = False
        Me.ToolTip2.SetToolTip(Me.oneplayerview, "View One Player Scenario." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Gu" &
        "ión de un Reproductor.")
        '
        'PicWebPanel
        '
        Me.PicWebPanel.BackColor = System.Drawing.Color.Transparent
        Me.PicWebPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWebPanel.Image = My.Resources.Resources.photo_album
        Me.PicWebPanel.Location = New System.Drawing.Point(52, 4)
        Me.PicWebPanel.Name = "PicWebPanel"
        Me.PicWebPanel.Size = New System.Drawing.Size(16, 16)
        Me.PicWebPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWebPanel.TabIndex = 1212
        Me.PicWebPanel.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicWebPanel, "Access the Pictures, Widgets and Texts Configuration Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesa" &
        "r el Panel de Configurar Fotografías, Widgets y Textos.")
        '
        'tracksInf
        '
        Me.tracksInf.BackColor = System.Drawing.Color.Transparent
        Me.tracksInf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tracksInf.Image = My.Resources.Resources.application_view_detail
        Me.tracksInf.Location = New System.Drawing.Point(158, 4)
        Me.tracksInf.Name = "tracksInf"
        Me.tracksInf.Size = New System.Drawing.Size(16, 16)
        Me.tracksInf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tracksInf.TabIndex = 1211
        Me.tracksInf.TabStop = False
        Me.ToolTip2.SetToolTip(Me.tracksInf, "Access the Picture Hover Accions Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar " &
        "el Panel de Acciones al Flotar las fotografías.")
        '
        'OpenMixingIcon
        '
        Me.OpenMixingIcon.BackColor = System.Drawing.Color.Transparent
        Me.OpenMixingIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenMixingIcon.Image = My.Resources.Resources.music_beam
        Me.OpenMixingIcon.Location = New System.Drawing.Point(182, 4)
        Me.OpenMixingIcon.Name = "OpenMixingIcon"
        Me.OpenMixingIcon.Size = New System.Drawing.Size(16, 16)
        Me.OpenMixingIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenMixingIcon.TabIndex = 1210
        Me.OpenMixingIcon.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OpenMixingIcon, "Open the  Video and Sound Mixing Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Abri" &
        "r el Panel de Mezclar Sonidos y Videos.")
        '
        'Functions
        '
        Me.Functions.BackColor = System.Drawing.Color.Transparent
        Me.Functions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Functions.Image = My.Resources.Resources.hammer_screwdriver
        Me.Functions.Location = New System.Drawing.Point(131, 4)
        Me.Functions.Name = "Functions"
        Me.Functions.Size = New System.Drawing.Size(16, 16)
        Me.Functions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Functions.TabIndex = 1201
        Me.Functions.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Functions, "Access the Configuration / Tools Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesa" &
        "r el Panel De Configuración / Herramientas.")
        '
        'ViewAllFrontPictures
        '
        Me.ViewAllFrontPictures.BackColor = System.Drawing.Color.Transparent
        Me.ViewAllFrontPictures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewAllFrontPictures.Image = My.Resources.Resources.application_side_contract
        Me.ViewAllFrontPictures.Location = New System.Drawing.Point(28, 4)
        Me.ViewAllFrontPictures.Name = "ViewAllFrontPictures"
        Me.ViewAllFrontPictures.Size = New System.Drawing.Size(16, 16)
        Me.ViewAllFrontPictures.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewAllFrontPictures.TabIndex = 1176
        Me.ViewAllFrontPictures.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewAllFrontPictures, "View the Front Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver l" &
        "as Fotografías del Frente.")
        '
        'MovingIcons
        '
        Me.MovingIcons.BackColor = System.Drawing.Color.Transparent
        Me.MovingIcons.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingIcons.Image = My.Resources.Resources.zones
        Me.MovingIcons.Location = New System.Drawing.Point(685, 4)
        Me.MovingIcons.Name = "MovingIcons"
        Me.MovingIcons.Size = New System.Drawing.Size(16, 16)
        Me.MovingIcons.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MovingIcons.TabIndex = 1149
        Me.MovingIcons.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MovingIcons, "Icons Controls In Movement State." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los I" &
        "conos de los Controles en movimiento.")
        '
        'LoadAllWebPages
        '
        Me.LoadAllWebPages.BackColor = System.Drawing.Color.Transparent
        Me.LoadAllWebPages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadAllWebPages.Image = My.Resources.Resources.page_white_world
        Me.LoadAllWebPages.Location = New System.Drawing.Point(658, 4)
        Me.LoadAllWebPages.Name = "LoadAllWebPages"
        Me.LoadAllWebPages.Size = New System.Drawing.Size(16, 16)
        Me.LoadAllWebPages.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadAllWebPages.TabIndex = 1148
        Me.LoadAllWebPages.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadAllWebPages, "Load all Web Navigators." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar t" &
        "odos los Navegadores .")
        '
        'PicContrlsIcon
        '
        Me.PicContrlsIcon.BackColor = System.Drawing.Color.Transparent
        Me.PicContrlsIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicContrlsIcon.Image = My.Resources.Resources.application_side_expand
        Me.PicContrlsIcon.Location = New System.Drawing.Point(4, 4)
        Me.PicContrlsIcon.Name = "PicContrlsIcon"
        Me.PicContrlsIcon.Size = New System.Drawing.Size(16, 16)
        Me.PicContrlsIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicContrlsIcon.TabIndex = 980
        Me.PicContrlsIcon.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicContrlsIcon, "Hide the Front Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar l" &
        "as Fotografías del Frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CloseCollageM
        '
        Me.CloseCollageM.BackColor = System.Drawing.Color.Transparent
        Me.CloseCollageM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollageM.Image = My.Resources.Resources.minus
        Me.CloseCollageM.Location = New System.Drawing.Point(848, 4)
        Me.CloseCollageM.Name = "CloseCollageM"
        Me.CloseCollageM.Size = New System.Drawing.Size(16, 16)
        Me.CloseCollageM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseCollageM.TabIndex = 1062
        Me.CloseCollageM.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseCollageM, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'AccessLocationSrc
        '
        Me.AccessLocationSrc.BackColor = System.Drawing.Color.Transparent
        Me.AccessLocationSrc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessLocationSrc.Image = My.Resources.Resources.page_white_find
        Me.AccessLocationSrc.Location = New System.Drawing.Point(632, 4)
        Me.AccessLocationSrc.Name = "AccessLocationSrc"
        Me.AccessLocationSrc.Size = New System.Drawing.Size(16, 16)
        Me.AccessLocationSrc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AccessLocationSrc.TabIndex = 990
        Me.AccessLocationSrc.TabStop = False
        Me.ToolTip2.SetToolTip(Me.AccessLocationSrc, "Load the Location Searcher." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar " &
        "el Localizador.")
        '
        'Timer142
        '
        Me.Timer142.Interval = 1000
        '
        'MfuncXLb
        '
        Me.MfuncXLb.AutoSize = True
        Me.MfuncXLb.BackColor = System.Drawing.Color.SaddleBrown
        Me.MfuncXLb.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MfuncXLb.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MfuncXLb.ForeColor = System.Drawing.Color.White
        Me.MfuncXLb.Location = New System.Drawing.Point(30, 24)
        Me.MfuncXLb.Name = "MfuncXLb"
        Me.MfuncXLb.Size = New System.Drawing.Size(41, 19)
        Me.MfuncXLb.TabIndex = 1657
        Me.MfuncXLb.Text = "- - - -"
        Me.ToolTip2.SetToolTip(Me.MfuncXLb, "Value X Determined Screen Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valor D" &
        "eterminado de la Posición X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la Pantalla.")
        '
        'MfuncYlb
        '
        Me.MfuncYlb.AutoSize = True
        Me.MfuncYlb.BackColor = System.Drawing.Color.SaddleBrown
        Me.MfuncYlb.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MfuncYlb.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MfuncYlb.ForeColor = System.Drawing.Color.White
        Me.MfuncYlb.Location = New System.Drawing.Point(94, 24)
        Me.MfuncYlb.Name = "MfuncYlb"
        Me.MfuncYlb.Size = New System.Drawing.Size(41, 19)
        Me.MfuncYlb.TabIndex = 1657
        Me.MfuncYlb.Text = "- - - -"
        Me.ToolTip2.SetToolTip(Me.MfuncYlb, "Value Y Determined Screen Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valor D" &
        "eterminado de la Posición Y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la Pantalla.")
        '
        'srtMfuncTimer
        '
        Me.srtMfuncTimer.BackColor = System.Drawing.Color.Transparent
        Me.srtMfuncTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.srtMfuncTimer.FlatAppearance.BorderSize = 0
        Me.srtMfuncTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srtMfuncTimer.Image = My.Resources.Resources.control_play
        Me.srtMfuncTimer.Location = New System.Drawing.Point(8, 54)
        Me.srtMfuncTimer.Name = "srtMfuncTimer"
        Me.srtMfuncTimer.Size = New System.Drawing.Size(18, 17)
        Me.srtMfuncTimer.TabIndex = 1661
        Me.ToolTip2.SetToolTip(Me.srtMfuncTimer, "Comenzar la busqueda de la localización.")
        Me.srtMfuncTimer.UseVisualStyleBackColor = False
        '
        'stopMfuctimer
        '
        Me.stopMfuctimer.BackColor = System.Drawing.Color.Transparent
        Me.stopMfuctimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopMfuctimer.FlatAppearance.BorderSize = 0
        Me.stopMfuctimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stopMfuctimer.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.stopMfuctimer.Image = My.Resources.Resources.control_stop
        Me.stopMfuctimer.Location = New System.Drawing.Point(8, 76)
        Me.stopMfuctimer.Name = "stopMfuctimer"
        Me.stopMfuctimer.Size = New System.Drawing.Size(18, 17)
        Me.stopMfuctimer.TabIndex = 1662
        Me.ToolTip2.SetToolTip(Me.stopMfuctimer, "Detener la busqueda de la localización.")
        Me.stopMfuctimer.UseVisualStyleBackColor = False
        '
        'LocationFuntionsPanel
        '
        Me.LocationFuntionsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LocationFuntionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocationFuntionsPanel.Controls.Add(Me.MsFmultiGoEjec3)
        Me.LocationFuntionsPanel.Controls.Add(Me.searPanelMoveleft)
        Me.LocationFuntionsPanel.Controls.Add(Me.SearchPGroupbox)
    End Sub

End Class
