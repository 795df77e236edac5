Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart77()
        '
        'doMmultiSearch8
        '
        Me.doMmultiSearch8.AutoSize = True
        Me.doMmultiSearch8.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch8.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch8.Location = New System.Drawing.Point(4, 241)
        Me.doMmultiSearch8.Name = "doMmultiSearch8"
        Me.doMmultiSearch8.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch8.TabIndex = 1745
        Me.doMmultiSearch8.Text = "IT:"
        Me.ToolTip2.SetToolTip(Me.doMmultiSearch8, "Write text to be included for the Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir el Texto a ser Incluido para" & _
                " la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Búsqueda.")
        Me.doMmultiSearch8.UseVisualStyleBackColor = True
        '
        'MmultFSearch8a
        '
        Me.MmultFSearch8a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch8a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch8a.Location = New System.Drawing.Point(38, 228)
        Me.MmultFSearch8a.Name = "MmultFSearch8a"
        Me.MmultFSearch8a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch8a.TabIndex = 1744
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label549.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label549.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.White
        Me.Label549.Location = New System.Drawing.Point(18, 203)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(18, 15)
        Me.Label549.TabIndex = 1743
        Me.Label549.Text = "8:"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt8
        '
        Me.mouseActionOpt8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt8.Location = New System.Drawing.Point(38, 200)
        Me.mouseActionOpt8.MaxLength = 2
        Me.mouseActionOpt8.Name = "mouseActionOpt8"
        Me.mouseActionOpt8.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt8.TabIndex = 1742
        Me.mouseActionOpt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mouseActionOpt8, "Enter Desired Mouse Funtion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & _
                "ntrar la Opción deseada para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Función del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosYMult8
        '
        Me.mousePosYMult8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult8.Location = New System.Drawing.Point(147, 200)
        Me.mousePosYMult8.MaxLength = 4
        Me.mousePosYMult8.Name = "mousePosYMult8"
        Me.mousePosYMult8.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult8.TabIndex = 1739
        Me.mousePosYMult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosYMult8, "Enter Value for the Y Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de Y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosXMult8
        '
        Me.mousePosXMult8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult8.Location = New System.Drawing.Point(87, 200)
        Me.mousePosXMult8.MaxLength = 4
        Me.mousePosXMult8.Name = "mousePosXMult8"
        Me.mousePosXMult8.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult8.TabIndex = 1738
        Me.mousePosXMult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosXMult8, "Enter Value for the X Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de X." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label550.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label550.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.White
        Me.Label550.Location = New System.Drawing.Point(67, 203)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(17, 15)
        Me.Label550.TabIndex = 1740
        Me.Label550.Text = "x:"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label551.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label551.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.White
        Me.Label551.Location = New System.Drawing.Point(129, 203)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(17, 15)
        Me.Label551.TabIndex = 1741
        Me.Label551.Text = "y:"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch7b
        '
        Me.MmultFSearch7b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch7b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch7b.Location = New System.Drawing.Point(39, 160)
        Me.MmultFSearch7b.Name = "MmultFSearch7b"
        Me.MmultFSearch7b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch7b.TabIndex = 1737
        '
        'doMmultiSearch7
        '
        Me.doMmultiSearch7.AutoSize = True
        Me.doMmultiSearch7.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch7.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch7.Location = New System.Drawing.Point(5, 149)
        Me.doMmultiSearch7.Name = "doMmultiSearch7"
        Me.doMmultiSearch7.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch7.TabIndex = 1736
        Me.doMmultiSearch7.Text = "IT:"
        Me.ToolTip2.SetToolTip(Me.doMmultiSearch7, "Write text to be included for the Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir el Texto a ser Incluido para" & _
                " la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Búsqueda.")
        Me.doMmultiSearch7.UseVisualStyleBackColor = True
        '
        'MmultFSearch7a
        '
        Me.MmultFSearch7a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch7a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch7a.Location = New System.Drawing.Point(39, 135)
        Me.MmultFSearch7a.Name = "MmultFSearch7a"
        Me.MmultFSearch7a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch7a.TabIndex = 1735
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label552.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label552.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.White
        Me.Label552.Location = New System.Drawing.Point(19, 110)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(18, 15)
        Me.Label552.TabIndex = 1734
        Me.Label552.Text = "7:"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt7
        '
        Me.mouseActionOpt7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt7.Location = New System.Drawing.Point(39, 107)
        Me.mouseActionOpt7.MaxLength = 2
        Me.mouseActionOpt7.Name = "mouseActionOpt7"
        Me.mouseActionOpt7.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt7.TabIndex = 1733
        Me.mouseActionOpt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mouseActionOpt7, "Enter Desired Mouse Funtion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & _
                "ntrar la Opción deseada para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Función del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosYMult7
        '
        Me.mousePosYMult7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult7.Location = New System.Drawing.Point(148, 107)
        Me.mousePosYMult7.MaxLength = 4
        Me.mousePosYMult7.Name = "mousePosYMult7"
        Me.mousePosYMult7.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult7.TabIndex = 1730
        Me.mousePosYMult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosYMult7, "Enter Value for the Y Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de Y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosXMult7
        '
        Me.mousePosXMult7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult7.Location = New System.Drawing.Point(88, 107)
        Me.mousePosXMult7.MaxLength = 4
        Me.mousePosXMult7.Name = "mousePosXMult7"
        Me.mousePosXMult7.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult7.TabIndex = 1729
        Me.mousePosXMult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosXMult7, "Enter Value for the X Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de X." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label553.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label553.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.White
        Me.Label553.Location = New System.Drawing.Point(68, 110)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(17, 15)
        Me.Label553.TabIndex = 1731
        Me.Label553.Text = "x:"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label554.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label554.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.White
        Me.Label554.Location = New System.Drawing.Point(130, 110)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(17, 15)
        Me.Label554.TabIndex = 1732
        Me.Label554.Text = "y:"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch6b
        '
        Me.MmultFSearch6b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch6b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch6b.Location = New System.Drawing.Point(39, 70)
        Me.MmultFSearch6b.Name = "MmultFSearch6b"
        Me.MmultFSearch6b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch6b.TabIndex = 1728
        '
        'doMmultiSearch6
        '
        Me.doMmultiSearch6.AutoSize = True
        Me.doMmultiSearch6.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch6.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch6.Location = New System.Drawing.Point(5, 60)
        Me.doMmultiSearch6.Name = "doMmultiSearch6"
        Me.doMmultiSearch6.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch6.TabIndex = 1727
        Me.doMmultiSearch6.Text = "IT:"
        Me.ToolTip2.SetToolTip(Me.doMmultiSearch6, "Write text to be included for the Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir el Texto a ser Incluido para" & _
                " la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Búsqueda.")
        Me.doMmultiSearch6.UseVisualStyleBackColor = True
        '
        'MmultFSearch6a
        '
        Me.MmultFSearch6a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch6a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch6a.Location = New System.Drawing.Point(39, 45)
        Me.MmultFSearch6a.Name = "MmultFSearch6a"
        Me.MmultFSearch6a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch6a.TabIndex = 1726
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label555.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label555.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.White
        Me.Label555.Location = New System.Drawing.Point(19, 20)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(18, 15)
        Me.Label555.TabIndex = 1725
        Me.Label555.Text = "6:"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt6
        '
        Me.mouseActionOpt6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt6.Location = New System.Drawing.Point(39, 17)
        Me.mouseActionOpt6.MaxLength = 2
        Me.mouseActionOpt6.Name = "mouseActionOpt6"
        Me.mouseActionOpt6.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt6.TabIndex = 1724
        Me.mouseActionOpt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mouseActionOpt6, "Enter Desired Mouse Funtion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & _
                "ntrar la Opción deseada para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Función del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosYMult6
        '
        Me.mousePosYMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult6.Location = New System.Drawing.Point(148, 17)
        Me.mousePosYMult6.MaxLength = 4
        Me.mousePosYMult6.Name = "mousePosYMult6"
        Me.mousePosYMult6.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult6.TabIndex = 1721
        Me.mousePosYMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosYMult6, "Enter Value for the Y Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de Y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosXMult6
        '
        Me.mousePosXMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult6.Location = New System.Drawing.Point(88, 17)
        Me.mousePosXMult6.MaxLength = 4
        Me.mousePosXMult6.Name = "mousePosXMult6"
        Me.mousePosXMult6.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult6.TabIndex = 1720
        Me.mousePosXMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosXMult6, "Enter Value for the X Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de X." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.BackColor = System.Drawing.Color.Transparent
        Me.Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label556.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label556.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.White
        Me.Label556.Location = New System.Drawing.Point(68, 20)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(17, 15)
        Me.Label556.TabIndex = 1722
        Me.Label556.Text = "x:"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label557.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label557.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.White
        Me.Label557.Location = New System.Drawing.Point(130, 20)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(17, 15)
        Me.Label557.TabIndex = 1723
        Me.Label557.Text = "y:"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.BackColor = System.Drawing.Color.Transparent
        Me.Label514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label514.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label514.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label514.Location = New System.Drawing.Point(28, 78)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(107, 15)
        Me.Label514.TabIndex = 1670
        Me.Label514.Text = "Stop Location Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.BackColor = System.Drawing.Color.Transparent
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label513.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label513.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label513.Location = New System.Drawing.Point(29, 55)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(105, 15)
        Me.Label513.TabIndex = 1669
        Me.Label513.Text = "Start Location Search"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.BackColor = System.Drawing.Color.Transparent
        Me.Label511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label511.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label511.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label511.Location = New System.Drawing.Point(74, 25)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(19, 17)
        Me.Label511.TabIndex = 1667
        Me.Label511.Text = "y:"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.BackColor = System.Drawing.Color.Transparent
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label509.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label509.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label509.Location = New System.Drawing.Point(10, 25)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(19, 17)
        Me.Label509.TabIndex = 1665
        Me.Label509.Text = "x:"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'closeSearchPanel
        '
        Me.closeSearchPanel.BackColor = System.Drawing.Color.Transparent
        Me.closeSearchPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeSearchPanel.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.closeSearchPanel.Location = New System.Drawing.Point(88, 123)
        Me.closeSearchPanel.Name = "closeSearchPanel"
        Me.closeSearchPanel.Size = New System.Drawing.Size(16, 16)
        Me.closeSearchPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.closeSearchPanel.TabIndex = 1664
        Me.closeSearchPanel.TabStop = False
        Me.ToolTip2.SetToolTip(Me.closeSearchPanel, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'searcPmoveRight
        '
        Me.searcPmoveRight.BackColor = System.Drawing.Color.Transparent
        Me.searcPmoveRight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searcPmoveRight.Image = Global.PELNELIA.My.Resources.Resources.arrow_right
        Me.searcPmoveRight.Location = New System.Drawing.Point(0, 62)
        Me.searcPmoveRight.Name = "searcPmoveRight"
        Me.searcPmoveRight.Size = New System.Drawing.Size(16, 16)
        Me.searcPmoveRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searcPmoveRight.TabIndex = 1685
        Me.searcPmoveRight.TabStop = False
        Me.searcPmoveRight.Visible = False
        '
        'mseUpPanel
        '
        Me.mseUpPanel.BackColor = System.Drawing.Color.Transparent
        Me.mseUpPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseUpPanel.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.mseUpPanel.Location = New System.Drawing.Point(1, 63)
        Me.mseUpPanel.Name = "mseUpPanel"
        Me.mseUpPanel.Size = New System.Drawing.Size(16, 16)
        Me.mseUpPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mseUpPanel.TabIndex = 1686
        Me.mseUpPanel.TabStop = False
        Me.ToolTip2.SetToolTip(Me.mseUpPanel, "Achicar Funciones.")
        Me.mseUpPanel.Visible = False
        '
        'mseDownPanel
        '
        Me.mseDownPanel.BackColor = System.Drawing.Color.Transparent
        Me.mseDownPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseDownPanel.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.mseDownPanel.Location = New System.Drawing.Point(0, 63)
        Me.mseDownPanel.Name = "mseDownPanel"
        Me.mseDownPanel.Size = New System.Drawing.Size(16, 16)
        Me.mseDownPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mseDownPanel.TabIndex = 1687
        Me.mseDownPanel.TabStop = False
        Me.ToolTip2.SetToolTip(Me.mseDownPanel, "Expandir Funciones.")
        Me.mseDownPanel.Visible = False
        '
        'Timer143
        '
        Me.Timer143.Interval = 1000
        '
        'Timer144
        '
        Me.Timer144.Interval = 1000
        '
        'Timer145
        '
        Me.Timer145.Interval = 1000
        '
        'Timer146
        '
        Me.Timer146.Interval = 1000
        '
        'Timer147
        '
        Me.Timer147.Interval = 1000
        '
        'Timer148
        '
        Me.Timer148.Interval = 1000
        '
        'Timer149
        '
        Me.Timer149.Interval = 1000
        '
        'Timer150
        '
        Me.Timer150.Interval = 1000
        '
        'Timer151
        '
        Me.Timer151.Interval = 1000
        '
        'Timer152
        '
        Me.Timer152.Interval = 1000
        '
        'Timer153
        '
        Me.Timer153.Interval = 1000
        '
        'OpenFileDialog28
        '
        Me.OpenFileDialog28.Filter = "*.wmv|*.wmv|*.avi|*.avi|*.mpeg|*.mpeg|*.jpeg|*.jpeg|*.bitmap|*.bitmap|*.tiff|*.tiff"
        Me.OpenFileDialog28.Multiselect = True
        Me.OpenFileDialog28.Title = "Chords DJ - Discoteca"
        '
        'OpenFileDialog29
        '
        Me.OpenFileDialog29.Filter = "*.mp3|*.mp3|*.wma|*.wma|*.wav|*.wav|*.mid|*.mid|*.kar|*.kar|*.wmv|*.wmv|*.avi|*.avi|*.mpeg|*.mpeg"
        Me.OpenFileDialog29.Multiselect = True
        Me.OpenFileDialog29.Title = "Chords DJ - Discoteca"
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar9.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.ProgressBar9.Location = New System.Drawing.Point(14, 100)
        Me.ProgressBar9.MarqueeAnimationSpeed = 1000
        Me.ProgressBar9.Maximum = 100000
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(232, 2)
        Me.ProgressBar9.Step = 1
        Me.ProgressBar9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar9.TabIndex = 1685
        '
        'popt8
        '
        Me.popt8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt8.AutoSize = True
        Me.popt8.BackColor = System.Drawing.Color.Transparent
        Me.popt8.FlatAppearance.BorderSize = 0
        Me.popt8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt8.ForeColor = System.Drawing.Color.Black
        Me.popt8.Location = New System.Drawing.Point(173, 315)
        Me.popt8.Name = "popt8"
        Me.popt8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt8.Size = New System.Drawing.Size(61, 17)
        Me.popt8.TabIndex = 1684
        Me.popt8.Text = "Player 8"
        Me.ToolTip1.SetToolTip(Me.popt8, "Seleccionar el Reproductor 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt8.UseVisualStyleBackColor = False
        '
        'popt7
        '
        Me.popt7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt7.AutoSize = True
        Me.popt7.BackColor = System.Drawing.Color.Transparent
        Me.popt7.FlatAppearance.BorderSize = 0
        Me.popt7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt7.ForeColor = System.Drawing.Color.Black
        Me.popt7.Location = New System.Drawing.Point(173, 299)
        Me.popt7.Name = "popt7"
        Me.popt7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt7.Size = New System.Drawing.Size(61, 17)
        Me.popt7.TabIndex = 1683
        Me.popt7.Text = "Player 7"
        Me.ToolTip1.SetToolTip(Me.popt7, "Seleccionar el Reproductor 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt7.UseVisualStyleBackColor = False
        '
        'popt6
        '
        Me.popt6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt6.AutoSize = True
        Me.popt6.BackColor = System.Drawing.Color.Transparent
        Me.popt6.FlatAppearance.BorderSize = 0
        Me.popt6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt6.ForeColor = System.Drawing.Color.Black
        Me.popt6.Location = New System.Drawing.Point(112, 315)
        Me.popt6.Name = "popt6"
        Me.popt6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt6.Size = New System.Drawing.Size(61, 17)
        Me.popt6.TabIndex = 1682
        Me.popt6.Text = "Player 6"
        Me.ToolTip1.SetToolTip(Me.popt6, "Seleccionar el Reproductor 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt6.UseVisualStyleBackColor = False
        '
        'popt5
        '
        Me.popt5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt5.AutoSize = True
        Me.popt5.BackColor = System.Drawing.Color.Transparent
        Me.popt5.FlatAppearance.BorderSize = 0
        Me.popt5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt5.ForeColor = System.Drawing.Color.Black
        Me.popt5.Location = New System.Drawing.Point(112, 299)
        Me.popt5.Name = "popt5"
        Me.popt5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt5.Size = New System.Drawing.Size(61, 17)
        Me.popt5.TabIndex = 1681
        Me.popt5.Text = "Player 5"
        Me.ToolTip1.SetToolTip(Me.popt5, "Seleccionar el Reproductor 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt5.UseVisualStyleBackColor = False
        '
        'popt4
        '
        Me.popt4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt4.AutoSize = True
        Me.popt4.BackColor = System.Drawing.Color.Transparent
        Me.popt4.FlatAppearance.BorderSize = 0
        Me.popt4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt4.ForeColor = System.Drawing.Color.Black
        Me.popt4.Location = New System.Drawing.Point(52, 315)
        Me.popt4.Name = "popt4"
        Me.popt4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt4.Size = New System.Drawing.Size(61, 17)
        Me.popt4.TabIndex = 1680
        Me.popt4.Text = "Player 4"
        Me.ToolTip1.SetToolTip(Me.popt4, "Seleccionar el Reproductor 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt4.UseVisualStyleBackColor = False
        '
        'popt3
        '
        Me.popt3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt3.AutoSize = True
        Me.popt3.BackColor = System.Drawing.Color.Transparent
        Me.popt3.FlatAppearance.BorderSize = 0
        Me.popt3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt3.ForeColor = System.Drawing.Color.Black
        Me.popt3.Location = New System.Drawing.Point(52, 299)
        Me.popt3.Name = "popt3"
        Me.popt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt3.Size = New System.Drawing.Size(61, 17)
        Me.popt3.TabIndex = 1679
        Me.popt3.Text = "Player 3"
        Me.ToolTip1.SetToolTip(Me.popt3, "Seleccionar el Reproductor 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt3.UseVisualStyleBackColor = False
        '
        'popt2
        '
        Me.popt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt2.AutoSize = True
        Me.popt2.BackColor = System.Drawing.Color.Transparent
        Me.popt2.FlatAppearance.BorderSize = 0
        Me.popt2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt2.ForeColor = System.Drawing.Color.Black
        Me.popt2.Location = New System.Drawing.Point(-8, 315)
        Me.popt2.Name = "popt2"
        Me.popt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt2.Size = New System.Drawing.Size(61, 17)
        Me.popt2.TabIndex = 1678
        Me.popt2.Text = "Player 2"
        Me.ToolTip1.SetToolTip(Me.popt2, "Seleccionar el Reproductor 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar.")
        Me.popt2.UseVisualStyleBackColor = False
        '
        'popt1
        '
        Me.popt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popt1.AutoSize = True
        Me.popt1.BackColor = System.Drawing.Color.Transparent
        Me.popt1.FlatAppearance.BorderSize = 0
        Me.popt1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.popt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popt1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popt1.ForeColor = System.Drawing.Color.Black
        Me.popt1.Location = New System.Drawing.Point(-8, 299)
        Me.popt1.Name = "popt1"
        Me.popt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popt1.Size = New System.Drawing.Size(61, 17)
        Me.popt1.TabIndex = 1677
        Me.popt1.Text = "Player 1"
        Me.ToolTip1.SetToolTip(Me.popt1, "Seleccionar el Reproductor 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para el Panorama a Visualizar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.popt1.UseVisualStyleBackColor = False
        '
        'SoptionP8
        '
        Me.SoptionP8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP8.AutoSize = True
        Me.SoptionP8.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP8.FlatAppearance.BorderSize = 0
        Me.SoptionP8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP8.ForeColor = System.Drawing.Color.Black
        Me.SoptionP8.Location = New System.Drawing.Point(192, 66)
        Me.SoptionP8.Name = "SoptionP8"
        Me.SoptionP8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP8.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP8.TabIndex = 1676
        Me.SoptionP8.Text = "Player 8"
        Me.ToolTip1.SetToolTip(Me.SoptionP8, "Seleccionar el Reproductor 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP8.UseVisualStyleBackColor = False
        '
        'SoptionP7
        '
        Me.SoptionP7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP7.AutoSize = True
        Me.SoptionP7.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP7.FlatAppearance.BorderSize = 0
        Me.SoptionP7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP7.ForeColor = System.Drawing.Color.Black
        Me.SoptionP7.Location = New System.Drawing.Point(192, 51)
        Me.SoptionP7.Name = "SoptionP7"
        Me.SoptionP7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP7.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP7.TabIndex = 1675
        Me.SoptionP7.Text = "Player 7"
        Me.ToolTip1.SetToolTip(Me.SoptionP7, "Seleccionar el Reproductor 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP7.UseVisualStyleBackColor = False
        '
        'SoptionP6
        '
        Me.SoptionP6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP6.AutoSize = True
        Me.SoptionP6.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP6.FlatAppearance.BorderSize = 0
        Me.SoptionP6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP6.ForeColor = System.Drawing.Color.Black
        Me.SoptionP6.Location = New System.Drawing.Point(131, 66)
        Me.SoptionP6.Name = "SoptionP6"
        Me.SoptionP6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP6.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP6.TabIndex = 1674
        Me.SoptionP6.Text = "Player 6"
        Me.ToolTip1.SetToolTip(Me.SoptionP6, "Seleccionar el Reproductor 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP6.UseVisualStyleBackColor = False
        '
        'SoptionP5
        '
        Me.SoptionP5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP5.AutoSize = True
        Me.SoptionP5.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP5.FlatAppearance.BorderSize = 0
        Me.SoptionP5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP5.ForeColor = System.Drawing.Color.Black
        Me.SoptionP5.Location = New System.Drawing.Point(131, 51)
        Me.SoptionP5.Name = "SoptionP5"
        Me.SoptionP5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP5.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP5.TabIndex = 1673
        Me.SoptionP5.Text = "Player 5"
        Me.ToolTip1.SetToolTip(Me.SoptionP5, "Seleccionar el Reproductor 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP5.UseVisualStyleBackColor = False
        '
        'SoptionP4
        '
        Me.SoptionP4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP4.AutoSize = True
        Me.SoptionP4.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP4.FlatAppearance.BorderSize = 0
        Me.SoptionP4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP4.ForeColor = System.Drawing.Color.Black
        Me.SoptionP4.Location = New System.Drawing.Point(71, 67)
        Me.SoptionP4.Name = "SoptionP4"
        Me.SoptionP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP4.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP4.TabIndex = 1672
        Me.SoptionP4.Text = "Player 4"
        Me.ToolTip1.SetToolTip(Me.SoptionP4, "Seleccionar el Reproductor 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP4.UseVisualStyleBackColor = False
        '
        'SoptionP3
        '
        Me.SoptionP3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP3.AutoSize = True
        Me.SoptionP3.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP3.FlatAppearance.BorderSize = 0
        Me.SoptionP3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP3.ForeColor = System.Drawing.Color.Black
        Me.SoptionP3.Location = New System.Drawing.Point(71, 51)
        Me.SoptionP3.Name = "SoptionP3"
        Me.SoptionP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP3.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP3.TabIndex = 1671
        Me.SoptionP3.Text = "Player 3"
        Me.ToolTip1.SetToolTip(Me.SoptionP3, "Seleccionar el Reproductor 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP3.UseVisualStyleBackColor = False
        '
        'SoptionP2
        '
        Me.SoptionP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP2.AutoSize = True
        Me.SoptionP2.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP2.FlatAppearance.BorderSize = 0
        Me.SoptionP2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP2.ForeColor = System.Drawing.Color.Black
        Me.SoptionP2.Location = New System.Drawing.Point(11, 67)
        Me.SoptionP2.Name = "SoptionP2"
        Me.SoptionP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP2.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP2.TabIndex = 1670
        Me.SoptionP2.Text = "Player 2"
        Me.ToolTip1.SetToolTip(Me.SoptionP2, "Seleccionar el Reproductor 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SoptionP2.UseVisualStyleBackColor = False
        '
        'SoptionP1
        '
        Me.SoptionP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoptionP1.AutoSize = True
        Me.SoptionP1.BackColor = System.Drawing.Color.Transparent
        Me.SoptionP1.Checked = True
        Me.SoptionP1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SoptionP1.FlatAppearance.BorderSize = 0
        Me.SoptionP1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SoptionP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoptionP1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoptionP1.ForeColor = System.Drawing.Color.Black
        Me.SoptionP1.Location = New System.Drawing.Point(11, 50)
        Me.SoptionP1.Name = "SoptionP1"
        Me.SoptionP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoptionP1.Size = New System.Drawing.Size(61, 17)
        Me.SoptionP1.TabIndex = 1668
        Me.SoptionP1.Text = "Player 1"
        Me.ToolTip1.SetToolTip(Me.SoptionP1, "Seleccionar el Reproductor 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para la Búsqueda.")
        Me.SoptionP1.UseVisualStyleBackColor = False
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.BackColor = System.Drawing.Color.Transparent
        Me.Label573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label573.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label573.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label573.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.Black
        Me.Label573.Location = New System.Drawing.Point(50, 184)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(163, 16)
        Me.Label573.TabIndex = 1600
        Me.Label573.Text = "Search for General Text files."
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.BackColor = System.Drawing.Color.Transparent
        Me.Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label572.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label572.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label572.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.Black
        Me.Label572.Location = New System.Drawing.Point(50, 165)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(132, 16)
        Me.Label572.TabIndex = 1599
        Me.Label572.Text = "Search for Picture files."
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.BackColor = System.Drawing.Color.Transparent
        Me.Label571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label571.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label571.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label571.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.ForeColor = System.Drawing.Color.Black
        Me.Label571.Location = New System.Drawing.Point(50, 127)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(127, 16)
        Me.Label571.TabIndex = 1598
        Me.Label571.Text = "Search for Video files."
        '
        'filesearch
        '
        Me.filesearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.filesearch.Image = Global.PELNELIA.My.Resources.Resources.page_white_find
        Me.filesearch.Location = New System.Drawing.Point(30, 184)
        Me.filesearch.Name = "filesearch"
        Me.filesearch.Size = New System.Drawing.Size(14, 14)
        Me.filesearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.filesearch.TabIndex = 1597
        Me.filesearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.filesearch, "Buscar Archivos Generales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'photosearch
        '
        Me.photosearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.photosearch.Image = Global.PELNELIA.My.Resources.Resources.page_white_picture
        Me.photosearch.Location = New System.Drawing.Point(30, 166)
        Me.photosearch.Name = "photosearch"
        Me.photosearch.Size = New System.Drawing.Size(14, 14)
        Me.photosearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.photosearch.TabIndex = 1596
        Me.photosearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.photosearch, "Buscar Archivos de Fotos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'videosearch
        '
        Me.videosearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.videosearch.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.videosearch.Location = New System.Drawing.Point(30, 128)
        Me.videosearch.Name = "videosearch"
        Me.videosearch.Size = New System.Drawing.Size(14, 14)
        Me.videosearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.videosearch.TabIndex = 1595
        Me.videosearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.videosearch, "Buscar Archivos de Video.")
        '
        'soundsearch
        '
        Me.soundsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.soundsearch.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.soundsearch.Location = New System.Drawing.Point(30, 108)
        Me.soundsearch.Name = "soundsearch"
        Me.soundsearch.Size = New System.Drawing.Size(14, 14)
        Me.soundsearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.soundsearch.TabIndex = 1534
        Me.soundsearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.soundsearch, "Buscar Archivos de Sonido de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tipo MP3, Wma y Wav.")
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.BackColor = System.Drawing.Color.Transparent
        Me.Label570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label570.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label570.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.Black
        Me.Label570.Location = New System.Drawing.Point(48, 23)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(165, 17)
        Me.Label570.TabIndex = 1593
        Me.Label570.Text = "Send the found selections to:"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.BackColor = System.Drawing.Color.Transparent
        Me.Label598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label598.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label598.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.ForeColor = System.Drawing.Color.White
        Me.Label598.Location = New System.Drawing.Point(85, 268)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(143, 15)
        Me.Label598.TabIndex = 1564
        Me.Label598.Text = "Select Player for View Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RandomPicView
        '
        Me.RandomPicView.AutoSize = True
        Me.RandomPicView.BackColor = System.Drawing.Color.Transparent
        Me.RandomPicView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandomPicView.FlatAppearance.BorderSize = 0
        Me.RandomPicView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicView.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicView.ForeColor = System.Drawing.Color.White
        Me.RandomPicView.Location = New System.Drawing.Point(105, 388)
        Me.RandomPicView.Name = "RandomPicView"
        Me.RandomPicView.Size = New System.Drawing.Size(105, 17)
        Me.RandomPicView.TabIndex = 1560
        Me.RandomPicView.Text = "View Panorama 3"
        Me.RandomPicView.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.RandomPicView, "Ver el Panorama 3.")
        Me.RandomPicView.UseVisualStyleBackColor = False
        '
        'EightPicview
        '
        Me.EightPicview.AutoSize = True
        Me.EightPicview.BackColor = System.Drawing.Color.Transparent
        Me.EightPicview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EightPicview.FlatAppearance.BorderSize = 0
        Me.EightPicview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EightPicview.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EightPicview.ForeColor = System.Drawing.Color.White
        Me.EightPicview.Location = New System.Drawing.Point(105, 368)
        Me.EightPicview.Name = "EightPicview"
        Me.EightPicview.Size = New System.Drawing.Size(105, 17)
        Me.EightPicview.TabIndex = 1559
        Me.EightPicview.Text = "View Panorama 2"
        Me.EightPicview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.EightPicview, "Ver el Panorama 2.")
        Me.EightPicview.UseVisualStyleBackColor = False
        '
        'OnePicView
        '
        Me.OnePicView.AutoSize = True
        Me.OnePicView.BackColor = System.Drawing.Color.Transparent
        Me.OnePicView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OnePicView.FlatAppearance.BorderSize = 0
        Me.OnePicView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnePicView.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnePicView.ForeColor = System.Drawing.Color.White
    End Sub

End Class
