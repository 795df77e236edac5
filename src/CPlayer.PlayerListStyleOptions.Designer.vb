Partial Public Class CPlayer

    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        Me.playerPicSave5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave5.Image = My.Resources.Resources.photo
        Me.playerPicSave5.Location = New System.Drawing.Point(451, 27)
        Me.playerPicSave5.Name = "playerPicSave5"
        Me.playerPicSave5.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave5.TabIndex = 1726
        Me.ToolTip2.SetToolTip(Me.playerPicSave5, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave5.UseVisualStyleBackColor = False
        '
        'playerPicSave4
        '
        Me.playerPicSave4.AllowDrop = True
        Me.playerPicSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave4.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave4.FlatAppearance.BorderSize = 0
        Me.playerPicSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave4.Image = My.Resources.Resources.photo
        Me.playerPicSave4.Location = New System.Drawing.Point(376, 27)
        Me.playerPicSave4.Name = "playerPicSave4"
        Me.playerPicSave4.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave4.TabIndex = 1721
        Me.ToolTip2.SetToolTip(Me.playerPicSave4, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave4.UseVisualStyleBackColor = False
        '
        'playerFontSave3
        '
        Me.playerFontSave3.AllowDrop = True
        Me.playerFontSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave3.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave3.FlatAppearance.BorderSize = 0
        Me.playerFontSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave3.Image = My.Resources.Resources.font
        Me.playerFontSave3.Location = New System.Drawing.Point(301, 69)
        Me.playerFontSave3.Name = "playerFontSave3"
        Me.playerFontSave3.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave3.TabIndex = 1788
        Me.ToolTip2.SetToolTip(Me.playerFontSave3, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave3.UseVisualStyleBackColor = False
        '
        'playerPicSave3
        '
        Me.playerPicSave3.AllowDrop = True
        Me.playerPicSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave3.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave3.FlatAppearance.BorderSize = 0
        Me.playerPicSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave3.Image = My.Resources.Resources.photo
        Me.playerPicSave3.Location = New System.Drawing.Point(301, 27)
        Me.playerPicSave3.Name = "playerPicSave3"
        Me.playerPicSave3.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave3.TabIndex = 1719
        Me.ToolTip2.SetToolTip(Me.playerPicSave3, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave3.UseVisualStyleBackColor = False
        '
        'playerPicSave2
        '
        Me.playerPicSave2.AllowDrop = True
        Me.playerPicSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave2.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave2.FlatAppearance.BorderSize = 0
        Me.playerPicSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave2.Image = My.Resources.Resources.photo
        Me.playerPicSave2.Location = New System.Drawing.Point(226, 27)
        Me.playerPicSave2.Name = "playerPicSave2"
        Me.playerPicSave2.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave2.TabIndex = 1716
        Me.ToolTip2.SetToolTip(Me.playerPicSave2, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave2.UseVisualStyleBackColor = False
        '
        'playerFontSave2
        '
        Me.playerFontSave2.AllowDrop = True
        Me.playerFontSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave2.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave2.FlatAppearance.BorderSize = 0
        Me.playerFontSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave2.Image = My.Resources.Resources.font
        Me.playerFontSave2.Location = New System.Drawing.Point(226, 69)
        Me.playerFontSave2.Name = "playerFontSave2"
        Me.playerFontSave2.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave2.TabIndex = 1787
        Me.ToolTip2.SetToolTip(Me.playerFontSave2, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado.")
        Me.playerFontSave2.UseVisualStyleBackColor = False
        '
        'playerPicSave1
        '
        Me.playerPicSave1.AllowDrop = True
        Me.playerPicSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicSave1.BackColor = System.Drawing.Color.Transparent
        Me.playerPicSave1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerPicSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicSave1.FlatAppearance.BorderSize = 0
        Me.playerPicSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicSave1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPicSave1.Image = My.Resources.Resources.photo
        Me.playerPicSave1.Location = New System.Drawing.Point(151, 27)
        Me.playerPicSave1.Name = "playerPicSave1"
        Me.playerPicSave1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerPicSave1.Size = New System.Drawing.Size(10, 10)
        Me.playerPicSave1.TabIndex = 1714
        Me.ToolTip2.SetToolTip(Me.playerPicSave1, "Cargar una fotografía al Reproductor.")
        Me.playerPicSave1.UseVisualStyleBackColor = False
        '
        'playerFontSave1
        '
        Me.playerFontSave1.AllowDrop = True
        Me.playerFontSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerFontSave1.BackColor = System.Drawing.Color.Transparent
        Me.playerFontSave1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerFontSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerFontSave1.FlatAppearance.BorderSize = 0
        Me.playerFontSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerFontSave1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerFontSave1.Image = My.Resources.Resources.font
        Me.playerFontSave1.Location = New System.Drawing.Point(151, 69)
        Me.playerFontSave1.Name = "playerFontSave1"
        Me.playerFontSave1.Size = New System.Drawing.Size(10, 10)
        Me.playerFontSave1.TabIndex = 1786
        Me.ToolTip2.SetToolTip(Me.playerFontSave1, "Cambiar el Estilo / Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Letra del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerFontSave1.UseVisualStyleBackColor = False
        '
        'Label481
        '
        Me.Label481.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label481.AutoSize = True
        Me.Label481.BackColor = System.Drawing.Color.Transparent
        Me.Label481.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label481.Location = New System.Drawing.Point(508, 4)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(45, 13)
        Me.Label481.TabIndex = 1758
        Me.Label481.Text = "Player 6"
        '
        'Label565
        '
        Me.Label565.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label565.AutoSize = True
        Me.Label565.BackColor = System.Drawing.Color.Transparent
        Me.Label565.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label565.Location = New System.Drawing.Point(433, 4)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(45, 13)
        Me.Label565.TabIndex = 1757
        Me.Label565.Text = "Player 5"
        '
        'playerColorSave8
        '
        Me.playerColorSave8.AllowDrop = True
        Me.playerColorSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave8.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave8.FlatAppearance.BorderSize = 0
        Me.playerColorSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave8.Image = My.Resources.Resources.palette
        Me.playerColorSave8.Location = New System.Drawing.Point(676, 48)
        Me.playerColorSave8.Name = "playerColorSave8"
        Me.playerColorSave8.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave8.TabIndex = 1778
        Me.ToolTip2.SetToolTip(Me.playerColorSave8, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave8.UseVisualStyleBackColor = False
        '
        'Label429
        '
        Me.Label429.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label429.AutoSize = True
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label429.Location = New System.Drawing.Point(358, 4)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(45, 13)
        Me.Label429.TabIndex = 1756
        Me.Label429.Text = "Player 4"
        '
        'Label93
        '
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label93.Location = New System.Drawing.Point(283, 4)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 13)
        Me.Label93.TabIndex = 1755
        Me.Label93.Text = "Player 3"
        '
        'playerColorSave7
        '
        Me.playerColorSave7.AllowDrop = True
        Me.playerColorSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave7.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave7.FlatAppearance.BorderSize = 0
        Me.playerColorSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave7.Image = My.Resources.Resources.palette
        Me.playerColorSave7.Location = New System.Drawing.Point(601, 48)
        Me.playerColorSave7.Name = "playerColorSave7"
        Me.playerColorSave7.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave7.TabIndex = 1777
        Me.ToolTip2.SetToolTip(Me.playerColorSave7, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave7.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label80.Location = New System.Drawing.Point(208, 4)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 13)
        Me.Label80.TabIndex = 1754
        Me.Label80.Text = "Player 2"
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label71.Location = New System.Drawing.Point(133, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 13)
        Me.Label71.TabIndex = 1753
        Me.Label71.Text = "Player 1"
        '
        'playerColorSave6
        '
        Me.playerColorSave6.AllowDrop = True
        Me.playerColorSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave6.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave6.FlatAppearance.BorderSize = 0
        Me.playerColorSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave6.Image = My.Resources.Resources.palette
        Me.playerColorSave6.Location = New System.Drawing.Point(526, 48)
        Me.playerColorSave6.Name = "playerColorSave6"
        Me.playerColorSave6.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave6.TabIndex = 1776
        Me.ToolTip2.SetToolTip(Me.playerColorSave6, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave6.UseVisualStyleBackColor = False
        '
        'Label567
        '
        Me.Label567.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label567.AutoSize = True
        Me.Label567.BackColor = System.Drawing.Color.Transparent
        Me.Label567.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label567.Location = New System.Drawing.Point(4, 25)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(110, 13)
        Me.Label567.TabIndex = 1764
        Me.Label567.Text = "Load Picture to Player"
        '
        'Label566
        '
        Me.Label566.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label566.AutoSize = True
        Me.Label566.BackColor = System.Drawing.Color.Transparent
        Me.Label566.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label566.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label566.Location = New System.Drawing.Point(4, 46)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(83, 13)
        Me.Label566.TabIndex = 1763
        Me.Label566.Text = "Player List Color"
        '
        'playerColorSave5
        '
        Me.playerColorSave5.AllowDrop = True
        Me.playerColorSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave5.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave5.FlatAppearance.BorderSize = 0
        Me.playerColorSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave5.Image = My.Resources.Resources.palette
        Me.playerColorSave5.Location = New System.Drawing.Point(451, 48)
        Me.playerColorSave5.Name = "playerColorSave5"
        Me.playerColorSave5.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave5.TabIndex = 1775
        Me.ToolTip2.SetToolTip(Me.playerColorSave5, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave5.UseVisualStyleBackColor = False
        '
        'Label568
        '
        Me.Label568.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label568.AutoSize = True
        Me.Label568.BackColor = System.Drawing.Color.Transparent
        Me.Label568.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label568.Location = New System.Drawing.Point(4, 67)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(79, 13)
        Me.Label568.TabIndex = 1765
        Me.Label568.Text = "Player List Font"
        '
        'Label484
        '
        Me.Label484.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label484.AutoSize = True
        Me.Label484.BackColor = System.Drawing.Color.Transparent
        Me.Label484.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.ForeColor = System.Drawing.Color.White
        Me.Label484.Location = New System.Drawing.Point(4, 131)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(86, 13)
        Me.Label484.TabIndex = 1766
        Me.Label484.Text = "Reset All Settings"
        '
        'playerColorSave4
        '
        Me.playerColorSave4.AllowDrop = True
        Me.playerColorSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave4.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave4.FlatAppearance.BorderSize = 0
        Me.playerColorSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave4.Image = My.Resources.Resources.palette
        Me.playerColorSave4.Location = New System.Drawing.Point(376, 48)
        Me.playerColorSave4.Name = "playerColorSave4"
        Me.playerColorSave4.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave4.TabIndex = 1772
        Me.ToolTip2.SetToolTip(Me.playerColorSave4, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave4.UseVisualStyleBackColor = False
        '
        'playerColorSave1
        '
        Me.playerColorSave1.AllowDrop = True
        Me.playerColorSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave1.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave1.FlatAppearance.BorderSize = 0
        Me.playerColorSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave1.Image = My.Resources.Resources.palette
        Me.playerColorSave1.Location = New System.Drawing.Point(151, 48)
        Me.playerColorSave1.Name = "playerColorSave1"
        Me.playerColorSave1.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave1.TabIndex = 1769
        Me.ToolTip2.SetToolTip(Me.playerColorSave1, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado.")
        Me.playerColorSave1.UseVisualStyleBackColor = False
        '
        'playerColorSave2
        '
        Me.playerColorSave2.AllowDrop = True
        Me.playerColorSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave2.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave2.FlatAppearance.BorderSize = 0
        Me.playerColorSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave2.Image = My.Resources.Resources.palette
        Me.playerColorSave2.Location = New System.Drawing.Point(226, 48)
        Me.playerColorSave2.Name = "playerColorSave2"
        Me.playerColorSave2.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave2.TabIndex = 1770
        Me.ToolTip2.SetToolTip(Me.playerColorSave2, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave2.UseVisualStyleBackColor = False
        '
        'playerColorSave3
        '
        Me.playerColorSave3.AllowDrop = True
        Me.playerColorSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerColorSave3.BackColor = System.Drawing.Color.Transparent
        Me.playerColorSave3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerColorSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerColorSave3.FlatAppearance.BorderSize = 0
        Me.playerColorSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerColorSave3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerColorSave3.Image = My.Resources.Resources.palette
        Me.playerColorSave3.Location = New System.Drawing.Point(301, 48)
        Me.playerColorSave3.Name = "playerColorSave3"
        Me.playerColorSave3.Size = New System.Drawing.Size(10, 10)
        Me.playerColorSave3.TabIndex = 1771
        Me.ToolTip2.SetToolTip(Me.playerColorSave3, "Cambiar el color del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerColorSave3.UseVisualStyleBackColor = False
        '
        'Label1238
        '
        Me.Label1238.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1238.AutoSize = True
        Me.Label1238.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1238.Location = New System.Drawing.Point(4, 88)
        Me.Label1238.Name = "Label1238"
        Me.Label1238.Size = New System.Drawing.Size(104, 13)
        Me.Label1238.TabIndex = 1794
        Me.Label1238.Text = "Player List Text Color"
        '
        'Label1276
        '
        Me.Label1276.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1276.AutoSize = True
        Me.Label1276.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1276.Location = New System.Drawing.Point(4, 109)
        Me.Label1276.Name = "Label1276"
        Me.Label1276.Size = New System.Drawing.Size(98, 13)
        Me.Label1276.TabIndex = 1795
        Me.Label1276.Text = "Player List Location"
        '
        'PlayerListSiz1
        '
        Me.PlayerListSiz1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz1.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz1.Image = My.Resources.Resources.style
        Me.PlayerListSiz1.Location = New System.Drawing.Point(150, 89)
        Me.PlayerListSiz1.Name = "PlayerListSiz1"
        Me.PlayerListSiz1.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz1.TabIndex = 1796
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz1, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz1.UseVisualStyleBackColor = True
        '
        'PlayerListSiz2
        '
        Me.PlayerListSiz2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz2.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz2.Image = My.Resources.Resources.style
        Me.PlayerListSiz2.Location = New System.Drawing.Point(225, 89)
        Me.PlayerListSiz2.Name = "PlayerListSiz2"
        Me.PlayerListSiz2.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz2.TabIndex = 1797
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz2, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz2.UseVisualStyleBackColor = True
        '
        'PlayerListSiz3
        '
        Me.PlayerListSiz3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz3.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz3.Image = My.Resources.Resources.style
        Me.PlayerListSiz3.Location = New System.Drawing.Point(300, 89)
        Me.PlayerListSiz3.Name = "PlayerListSiz3"
        Me.PlayerListSiz3.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz3.TabIndex = 1798
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz3, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz3.UseVisualStyleBackColor = True
        '
        'PlayerListSiz4
        '
        Me.PlayerListSiz4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz4.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz4.Image = My.Resources.Resources.style
        Me.PlayerListSiz4.Location = New System.Drawing.Point(375, 89)
        Me.PlayerListSiz4.Name = "PlayerListSiz4"
        Me.PlayerListSiz4.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz4.TabIndex = 1799
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz4, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz4.UseVisualStyleBackColor = True
        '
        'PlayerListSiz5
        '
        Me.PlayerListSiz5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz5.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz5.Image = My.Resources.Resources.style
        Me.PlayerListSiz5.Location = New System.Drawing.Point(450, 89)
        Me.PlayerListSiz5.Name = "PlayerListSiz5"
        Me.PlayerListSiz5.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz5.TabIndex = 1800
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz5, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz5.UseVisualStyleBackColor = True
        '
        'PlayerListSiz6
        '
        Me.PlayerListSiz6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz6.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz6.Image = My.Resources.Resources.style
        Me.PlayerListSiz6.Location = New System.Drawing.Point(525, 89)
        Me.PlayerListSiz6.Name = "PlayerListSiz6"
        Me.PlayerListSiz6.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz6.TabIndex = 1801
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz6, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz6.UseVisualStyleBackColor = True
        '
        'PlayerListSiz7
        '
        Me.PlayerListSiz7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz7.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz7.Image = My.Resources.Resources.style
        Me.PlayerListSiz7.Location = New System.Drawing.Point(600, 89)
        Me.PlayerListSiz7.Name = "PlayerListSiz7"
        Me.PlayerListSiz7.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz7.TabIndex = 1802
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz7, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz7.UseVisualStyleBackColor = True
        '
        'PlayerListSiz8
        '
        Me.PlayerListSiz8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListSiz8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListSiz8.FlatAppearance.BorderSize = 0
        Me.PlayerListSiz8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListSiz8.Image = My.Resources.Resources.style
        Me.PlayerListSiz8.Location = New System.Drawing.Point(675, 89)
        Me.PlayerListSiz8.Name = "PlayerListSiz8"
        Me.PlayerListSiz8.Size = New System.Drawing.Size(12, 12)
        Me.PlayerListSiz8.TabIndex = 1803
        Me.ToolTip2.SetToolTip(Me.PlayerListSiz8, "Cambiar y Guardar el Tamaño" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de del Listado.")
        Me.PlayerListSiz8.UseVisualStyleBackColor = True
        '
        'PlayerListLoc1
        '
        Me.PlayerListLoc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc1.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc1.Image = My.Resources.Resources.world
        Me.PlayerListLoc1.Location = New System.Drawing.Point(151, 111)
        Me.PlayerListLoc1.Name = "PlayerListLoc1"
        Me.PlayerListLoc1.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc1.TabIndex = 1804
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc1, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc1.UseVisualStyleBackColor = True
        '
        'PlayerListLoc2
        '
        Me.PlayerListLoc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc2.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc2.Image = My.Resources.Resources.world
        Me.PlayerListLoc2.Location = New System.Drawing.Point(226, 111)
        Me.PlayerListLoc2.Name = "PlayerListLoc2"
        Me.PlayerListLoc2.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc2.TabIndex = 1805
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc2, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc2.UseVisualStyleBackColor = True
        '
        'PlayerListLoc3
        '
        Me.PlayerListLoc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc3.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc3.Image = My.Resources.Resources.world
        Me.PlayerListLoc3.Location = New System.Drawing.Point(301, 111)
        Me.PlayerListLoc3.Name = "PlayerListLoc3"
        Me.PlayerListLoc3.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc3.TabIndex = 1806
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc3, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc3.UseVisualStyleBackColor = True
        '
        'PlayerListLoc4
        '
        Me.PlayerListLoc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc4.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc4.Image = My.Resources.Resources.world
        Me.PlayerListLoc4.Location = New System.Drawing.Point(376, 111)
        Me.PlayerListLoc4.Name = "PlayerListLoc4"
        Me.PlayerListLoc4.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc4.TabIndex = 1807
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc4, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc4.UseVisualStyleBackColor = True
        '
        'PlayerListLoc5
        '
        Me.PlayerListLoc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc5.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc5.Image = My.Resources.Resources.world
        Me.PlayerListLoc5.Location = New System.Drawing.Point(451, 111)
        Me.PlayerListLoc5.Name = "PlayerListLoc5"
        Me.PlayerListLoc5.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc5.TabIndex = 1808
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc5, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc5.UseVisualStyleBackColor = True
        '
        'PlayerListLoc6
        '
        Me.PlayerListLoc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc6.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc6.Image = My.Resources.Resources.world
        Me.PlayerListLoc6.Location = New System.Drawing.Point(526, 111)
        Me.PlayerListLoc6.Name = "PlayerListLoc6"
        Me.PlayerListLoc6.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc6.TabIndex = 1809
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc6, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc6.UseVisualStyleBackColor = True
        '
        'PlayerListLoc7
        '
        Me.PlayerListLoc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc7.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc7.Image = My.Resources.Resources.world
        Me.PlayerListLoc7.Location = New System.Drawing.Point(601, 111)
        Me.PlayerListLoc7.Name = "PlayerListLoc7"
        Me.PlayerListLoc7.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc7.TabIndex = 1810
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc7, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc7.UseVisualStyleBackColor = True
        '
        'PlayerListLoc8
        '
        Me.PlayerListLoc8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerListLoc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerListLoc8.FlatAppearance.BorderSize = 0
        Me.PlayerListLoc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerListLoc8.Image = My.Resources.Resources.world
        Me.PlayerListLoc8.Location = New System.Drawing.Point(676, 111)
        Me.PlayerListLoc8.Name = "PlayerListLoc8"
        Me.PlayerListLoc8.Size = New System.Drawing.Size(10, 10)
        Me.PlayerListLoc8.TabIndex = 1811
        Me.ToolTip2.SetToolTip(Me.PlayerListLoc8, "Cambiar y Guardar la Localización" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Listado como Guión.")
        Me.PlayerListLoc8.UseVisualStyleBackColor = True
        '
        'RecallSvdLClr
        '
        Me.RecallSvdLClr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RecallSvdLClr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecallSvdLClr.FlatAppearance.BorderSize = 0
        Me.RecallSvdLClr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecallSvdLClr.Image = My.Resources.Resources.palette
        Me.RecallSvdLClr.Location = New System.Drawing.Point(772, 48)
        Me.RecallSvdLClr.Name = "RecallSvdLClr"
        Me.RecallSvdLClr.Size = New System.Drawing.Size(10, 10)
        Me.RecallSvdLClr.TabIndex = 1813
        Me.ToolTip2.SetToolTip(Me.RecallSvdLClr, "Cargar todos los colores configurados del trasfondo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los listados de los Reproductores.")
        Me.RecallSvdLClr.UseVisualStyleBackColor = True
        '
        'RecallSvdLFnt
        '
        Me.RecallSvdLFnt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RecallSvdLFnt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecallSvdLFnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecallSvdLFnt.Image = My.Resources.Resources.font
        Me.RecallSvdLFnt.Location = New System.Drawing.Point(772, 69)
        Me.RecallSvdLFnt.Name = "RecallSvdLFnt"
        Me.RecallSvdLFnt.Size = New System.Drawing.Size(10, 10)
        Me.RecallSvdLFnt.TabIndex = 1814
        Me.ToolTip2.SetToolTip(Me.RecallSvdLFnt, "Cargar todos los Estilos configurados de la letra de todos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los listados de los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RecallSvdLFnt.UseVisualStyleBackColor = True
        '
        'RecallSvdLSz
        '
        Me.RecallSvdLSz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RecallSvdLSz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecallSvdLSz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecallSvdLSz.Image = My.Resources.Resources.style
        Me.RecallSvdLSz.Location = New System.Drawing.Point(771, 89)
        Me.RecallSvdLSz.Name = "RecallSvdLSz"
        Me.RecallSvdLSz.Size = New System.Drawing.Size(12, 12)
        Me.RecallSvdLSz.TabIndex = 1815
        Me.ToolTip2.SetToolTip(Me.RecallSvdLSz, "Cargar todos los el Tamañosde del listados" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "configurados de los Reproductores.")
        Me.RecallSvdLSz.UseVisualStyleBackColor = True
        '
        'RecallSvdLloc
        '
        Me.RecallSvdLloc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RecallSvdLloc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecallSvdLloc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecallSvdLloc.Image = My.Resources.Resources.world
        Me.RecallSvdLloc.Location = New System.Drawing.Point(772, 111)
        Me.RecallSvdLloc.Name = "RecallSvdLloc"
        Me.RecallSvdLloc.Size = New System.Drawing.Size(10, 10)
        Me.RecallSvdLloc.TabIndex = 1816
        Me.ToolTip2.SetToolTip(Me.RecallSvdLloc, "Cargar las Localizaciónes configuradas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los listados de los Reproductores.")
        Me.RecallSvdLloc.UseVisualStyleBackColor = True
        '
        'RecallAllPpics
        '
        Me.RecallAllPpics.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RecallAllPpics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecallAllPpics.FlatAppearance.BorderSize = 0
        Me.RecallAllPpics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecallAllPpics.Image = My.Resources.Resources.key
        Me.RecallAllPpics.Location = New System.Drawing.Point(772, 133)
        Me.RecallAllPpics.Name = "RecallAllPpics"
        Me.RecallAllPpics.Size = New System.Drawing.Size(10, 10)
        Me.RecallAllPpics.TabIndex = 1817
        Me.ToolTip2.SetToolTip(Me.RecallAllPpics, "Resetear todas las Configuraciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Reproductores.")
        Me.RecallAllPpics.UseVisualStyleBackColor = True
        '
        'playerPicAllLoad
        '
        Me.playerPicAllLoad.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerPicAllLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerPicAllLoad.FlatAppearance.BorderSize = 0
        Me.playerPicAllLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerPicAllLoad.Image = My.Resources.Resources.photos
        Me.playerPicAllLoad.Location = New System.Drawing.Point(772, 27)
        Me.playerPicAllLoad.Name = "playerPicAllLoad"
        Me.playerPicAllLoad.Size = New System.Drawing.Size(10, 10)
        Me.playerPicAllLoad.TabIndex = 1818
        Me.ToolTip2.SetToolTip(Me.playerPicAllLoad, "Cargar la misma Fotografía a todos los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores.")
        Me.playerPicAllLoad.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel9)
        Me.TabPage4.ForeColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(845, 163)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Moving Text I"
        Me.ToolTip1.SetToolTip(Me.TabPage4, "Texto en Movimiento I.")
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 11
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.353551!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.8822!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.353553!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.353553!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.129385!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.845839!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.353553!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.639885!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.639885!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.80872!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.639885!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label640, 7, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.gotoAmnu1, 7, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label639, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ActionCode4, 6, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.ActionCode3, 6, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.ActionCode2, 6, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFBackColor1, 9, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFBackColor2, 9, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFBackColor3, 9, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFBackColor4, 9, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label615, 9, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label603, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.MtSave1, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.MtSave2, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.MtSave3, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.MtSave4, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label601, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.MtVlabelChk1, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.MtVlabelChk2, 3, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.MtVlabelChk3, 3, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.MtVlabelChk4, 3, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label588, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label587, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label597, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontSize4, 10, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label596, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontSize3, 10, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label595, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontSize2, 10, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label594, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontSize1, 10, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontColor4, 8, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontColor3, 8, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label592, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.BouncingT4, 5, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.BouncingT3, 5, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.BouncingT2, 5, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontColor2, 8, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.BouncingT1, 5, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextInput1, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextInput3, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextTime1, 4, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextTime2, 4, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextTime3, 4, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextTime4, 4, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label591, 8, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label593, 10, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label605, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextInput2, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.mTextInput4, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.sMtFontColor1, 8, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.ActionCode1, 6, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.gotoAmnu1a, 7, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.gotoAmnu1b, 7, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.gotoAmnu1c, 7, 4)
        Me.TableLayoutPanel9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(4, 2)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 5
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.20202!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.20202!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.20202!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.20202!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.19192!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(837, 159)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Label640
        '
        Me.Label640.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label640.AutoSize = True
        Me.Label640.BackColor = System.Drawing.Color.Transparent
        Me.Label640.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label640.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label640.Location = New System.Drawing.Point(523, 3)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(36, 26)
        Me.Label640.TabIndex = 1870
        Me.Label640.Text = "Action" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menu"
        '
        'gotoAmnu1
        '
        Me.gotoAmnu1.AllowDrop = True
        Me.gotoAmnu1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu1.BackColor = System.Drawing.Color.Black
        Me.gotoAmnu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gotoAmnu1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu1.FlatAppearance.BorderSize = 0
        Me.gotoAmnu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gotoAmnu1.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu1.Location = New System.Drawing.Point(533, 39)
        Me.gotoAmnu1.Name = "gotoAmnu1"
        Me.gotoAmnu1.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu1.TabIndex = 1871
        Me.ToolTip2.SetToolTip(Me.gotoAmnu1, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Menú de Acciones.")
        Me.gotoAmnu1.UseVisualStyleBackColor = False
        '
        'Label639
        '
        Me.Label639.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label639.AutoSize = True
        Me.Label639.BackColor = System.Drawing.Color.Transparent
        Me.Label639.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label639.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label639.ForeColor = System.Drawing.Color.White
        Me.Label639.Location = New System.Drawing.Point(457, 3)
        Me.Label639.Name = "Label639"
    End Sub

End Class
