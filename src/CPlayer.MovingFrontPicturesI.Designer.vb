Option Compare Text

Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'FrontPicX4
        '
        Me.FrontPicX4.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicX4.TabIndex = 1607
        Me.FrontPicX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX4, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicchk4
        '
        Me.FrontPicchk4.AutoSize = True
        Me.FrontPicchk4.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk4.FlatAppearance.BorderSize = 0
        Me.FrontPicchk4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk4.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk4.Location = New System.Drawing.Point(4, 104)
        Me.FrontPicchk4.Name = "FrontPicchk4"
        Me.FrontPicchk4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk4.Size = New System.Drawing.Size(29, 17)
        Me.FrontPicchk4.TabIndex = 1590
        Me.FrontPicchk4.Text = "4"
        Me.FrontPicchk4.UseVisualStyleBackColor = False
        '
        'FrontPicW1
        '
        Me.FrontPicW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW1.Location = New System.Drawing.Point(337, 29)
        Me.FrontPicW1.MaxLength = 4
        Me.FrontPicW1.Name = "FrontPicW1"
        Me.FrontPicW1.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW1.TabIndex = 1611
        Me.FrontPicW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW1, "Entrar valor para el ancho.")
        '
        'FrontPicY4
        '
        Me.FrontPicY4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY4.Location = New System.Drawing.Point(134, 104)
        Me.FrontPicY4.MaxLength = 4
        Me.FrontPicY4.Name = "FrontPicY4"
        Me.FrontPicY4.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY4.TabIndex = 1608
        Me.FrontPicY4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY4, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FrontPicH1
        '
        Me.FrontPicH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH1.Location = New System.Drawing.Point(381, 29)
        Me.FrontPicH1.MaxLength = 4
        Me.FrontPicH1.Name = "FrontPicH1"
        Me.FrontPicH1.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH1.TabIndex = 1612
        Me.FrontPicH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH1, "Entrar valor para la altura.")
        '
        'FrntPicZoom2
        '
        Me.FrntPicZoom2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom2.AutoSize = True
        Me.FrntPicZoom2.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom2.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom2.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom2.Location = New System.Drawing.Point(295, 54)
        Me.FrntPicZoom2.Name = "FrntPicZoom2"
        Me.FrntPicZoom2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom2.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom2.TabIndex = 1591
        Me.FrntPicZoom2.Text = "2"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom2, "Enfocar.")
        Me.FrntPicZoom2.UseVisualStyleBackColor = False
        '
        'FrontPicW2
        '
        Me.FrontPicW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW2.Location = New System.Drawing.Point(337, 54)
        Me.FrontPicW2.MaxLength = 4
        Me.FrontPicW2.Name = "FrontPicW2"
        Me.FrontPicW2.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW2.TabIndex = 1615
        Me.FrontPicW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW2, "Entrar valor para el ancho.")
        '
        'FrontPicH2
        '
        Me.FrontPicH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH2.Location = New System.Drawing.Point(381, 54)
        Me.FrontPicH2.MaxLength = 4
        Me.FrontPicH2.Name = "FrontPicH2"
        Me.FrontPicH2.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH2.TabIndex = 1616
        Me.FrontPicH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH2, "Entrar valor para la altura.")
        '
        'FrntPicZoom3
        '
        Me.FrntPicZoom3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom3.AutoSize = True
        Me.FrntPicZoom3.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom3.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom3.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom3.Location = New System.Drawing.Point(295, 79)
        Me.FrntPicZoom3.Name = "FrntPicZoom3"
        Me.FrntPicZoom3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom3.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom3.TabIndex = 1593
        Me.FrntPicZoom3.Text = "3"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom3, "Enfocar.")
        Me.FrntPicZoom3.UseVisualStyleBackColor = False
        '
        'FrntPicZoom4
        '
        Me.FrntPicZoom4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom4.AutoSize = True
        Me.FrntPicZoom4.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom4.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom4.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom4.Location = New System.Drawing.Point(295, 104)
        Me.FrntPicZoom4.Name = "FrntPicZoom4"
        Me.FrntPicZoom4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom4.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom4.TabIndex = 1594
        Me.FrntPicZoom4.Text = "4"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom4, "Enfocar.")
        Me.FrntPicZoom4.UseVisualStyleBackColor = False
        '
        'FrontPicH3
        '
        Me.FrontPicH3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH3.Location = New System.Drawing.Point(381, 79)
        Me.FrontPicH3.MaxLength = 4
        Me.FrontPicH3.Name = "FrontPicH3"
        Me.FrontPicH3.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH3.TabIndex = 1620
        Me.FrontPicH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH3, "Entrar valor para la altura.")
        '
        'FrontPicW4
        '
        Me.FrontPicW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW4.Location = New System.Drawing.Point(337, 104)
        Me.FrontPicW4.MaxLength = 4
        Me.FrontPicW4.Name = "FrontPicW4"
        Me.FrontPicW4.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW4.TabIndex = 1623
        Me.FrontPicW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW4, "Entrar valor para el ancho.")
        '
        'FrontPicH4
        '
        Me.FrontPicH4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicH4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicH4.Location = New System.Drawing.Point(381, 104)
        Me.FrontPicH4.MaxLength = 4
        Me.FrontPicH4.Name = "FrontPicH4"
        Me.FrontPicH4.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicH4.TabIndex = 1624
        Me.FrontPicH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicH4, "Entrar valor para la altura.")
        '
        'FrontPicW3
        '
        Me.FrontPicW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicW3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicW3.Location = New System.Drawing.Point(337, 79)
        Me.FrontPicW3.MaxLength = 4
        Me.FrontPicW3.Name = "FrontPicW3"
        Me.FrontPicW3.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicW3.TabIndex = 1619
        Me.FrontPicW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicW3, "Entrar valor para el ancho.")
        '
        'FrontPicTimAct1
        '
        Me.FrontPicTimAct1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct1.AutoSize = True
        Me.FrontPicTimAct1.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct1.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct1.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct1.Location = New System.Drawing.Point(797, 29)
        Me.FrontPicTimAct1.Name = "FrontPicTimAct1"
        Me.FrontPicTimAct1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct1.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct1.TabIndex = 1665
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct1, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct1.UseVisualStyleBackColor = False
        '
        'FrntPicZoom1
        '
        Me.FrntPicZoom1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicZoom1.AutoSize = True
        Me.FrntPicZoom1.BackColor = System.Drawing.Color.Black
        Me.FrntPicZoom1.FlatAppearance.BorderSize = 0
        Me.FrntPicZoom1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrntPicZoom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicZoom1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrntPicZoom1.ForeColor = System.Drawing.Color.White
        Me.FrntPicZoom1.Location = New System.Drawing.Point(295, 29)
        Me.FrntPicZoom1.Name = "FrntPicZoom1"
        Me.FrntPicZoom1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrntPicZoom1.Size = New System.Drawing.Size(29, 17)
        Me.FrntPicZoom1.TabIndex = 1592
        Me.FrntPicZoom1.Text = "1"
        Me.ToolTip2.SetToolTip(Me.FrntPicZoom1, "Enfocar.")
        Me.FrntPicZoom1.UseVisualStyleBackColor = False
        '
        'ResetFrntPicZoomSvs
        '
        Me.ResetFrntPicZoomSvs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetFrntPicZoomSvs.BackColor = System.Drawing.Color.Black
        Me.ResetFrntPicZoomSvs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetFrntPicZoomSvs.Image = My.Resources.Resources.hand_point
        Me.ResetFrntPicZoomSvs.Location = New System.Drawing.Point(395, 136)
        Me.ResetFrntPicZoomSvs.Name = "ResetFrntPicZoomSvs"
        Me.ResetFrntPicZoomSvs.Size = New System.Drawing.Size(10, 10)
        Me.ResetFrntPicZoomSvs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetFrntPicZoomSvs.TabIndex = 1644
        Me.ResetFrntPicZoomSvs.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ResetFrntPicZoomSvs, "Reset Saved Picture Sizes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Tamaños de Fotos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gu" & _
        "ardados.")
        '
        'Label782
        '
        Me.Label782.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label782.AutoSize = True
        Me.Label782.BackColor = System.Drawing.Color.Transparent
        Me.Label782.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label782.ForeColor = System.Drawing.Color.White
        Me.Label782.Location = New System.Drawing.Point(337, 135)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(35, 11)
        Me.Label782.TabIndex = 1645
        Me.Label782.Text = "Reset all"
        Me.Label782.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label783
        '
        Me.Label783.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label783.AutoSize = True
        Me.Label783.BackColor = System.Drawing.Color.Transparent
        Me.Label783.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label783.ForeColor = System.Drawing.Color.White
        Me.Label783.Location = New System.Drawing.Point(89, 135)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(35, 11)
        Me.Label783.TabIndex = 1910
        Me.Label783.Text = "Reset all"
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrntPicSZSv1
        '
        Me.FrntPicSZSv1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv1.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv1.Location = New System.Drawing.Point(453, 30)
        Me.FrntPicSZSv1.Name = "FrntPicSZSv1"
        Me.FrntPicSZSv1.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv1.TabIndex = 1911
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv1, "Save Front Picture 1 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fotografía 1.")
        Me.FrntPicSZSv1.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv2
        '
        Me.FrntPicSZSv2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv2.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv2.Location = New System.Drawing.Point(453, 55)
        Me.FrntPicSZSv2.Name = "FrntPicSZSv2"
        Me.FrntPicSZSv2.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv2.TabIndex = 1912
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv2, "Save Front Picture 2 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fotografía 2.")
        Me.FrntPicSZSv2.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv3
        '
        Me.FrntPicSZSv3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv3.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv3.Location = New System.Drawing.Point(453, 80)
        Me.FrntPicSZSv3.Name = "FrntPicSZSv3"
        Me.FrntPicSZSv3.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv3.TabIndex = 1913
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv3, "Save Front Picture 3 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fotografía 3.")
        Me.FrntPicSZSv3.UseVisualStyleBackColor = True
        '
        'FrntPicSZSv4
        '
        Me.FrntPicSZSv4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicSZSv4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicSZSv4.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicSZSv4.Location = New System.Drawing.Point(453, 105)
        Me.FrntPicSZSv4.Name = "FrntPicSZSv4"
        Me.FrntPicSZSv4.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicSZSv4.TabIndex = 1914
        Me.ToolTip2.SetToolTip(Me.FrntPicSZSv4, "Save Front Picture 4 Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el tamaño de la fotografía 4.")
        Me.FrntPicSZSv4.UseVisualStyleBackColor = True
        '
        'FrontPicTimng1
        '
        Me.FrontPicTimng1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng1.Location = New System.Drawing.Point(516, 29)
        Me.FrontPicTimng1.Name = "FrontPicTimng1"
        Me.FrontPicTimng1.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng1.TabIndex = 1922
        Me.FrontPicTimng1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng1, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng2
        '
        Me.FrontPicTimng2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng2.Location = New System.Drawing.Point(516, 54)
        Me.FrontPicTimng2.Name = "FrontPicTimng2"
        Me.FrontPicTimng2.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng2.TabIndex = 1923
        Me.FrontPicTimng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng2, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng3
        '
        Me.FrontPicTimng3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng3.Location = New System.Drawing.Point(516, 79)
        Me.FrontPicTimng3.Name = "FrontPicTimng3"
        Me.FrontPicTimng3.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng3.TabIndex = 1924
        Me.FrontPicTimng3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng3, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimng4
        '
        Me.FrontPicTimng4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontPicTimng4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FrontPicTimng4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicTimng4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimng4.Location = New System.Drawing.Point(516, 104)
        Me.FrontPicTimng4.Name = "FrontPicTimng4"
        Me.FrontPicTimng4.Size = New System.Drawing.Size(45, 20)
        Me.FrontPicTimng4.TabIndex = 1925
        Me.FrontPicTimng4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicTimng4, "Entrar Tiempo de Sequencia.")
        '
        'FrontPicTimAct2
        '
        Me.FrontPicTimAct2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct2.AutoSize = True
        Me.FrontPicTimAct2.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct2.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct2.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct2.Location = New System.Drawing.Point(797, 54)
        Me.FrontPicTimAct2.Name = "FrontPicTimAct2"
        Me.FrontPicTimAct2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct2.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct2.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct2, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct2.UseVisualStyleBackColor = False
        '
        'FrontPicTimAct3
        '
        Me.FrontPicTimAct3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct3.AutoSize = True
        Me.FrontPicTimAct3.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct3.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct3.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct3.Location = New System.Drawing.Point(797, 79)
        Me.FrontPicTimAct3.Name = "FrontPicTimAct3"
        Me.FrontPicTimAct3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct3.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct3.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct3, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct3.UseVisualStyleBackColor = False
        '
        'FrontPicTimAct4
        '
        Me.FrontPicTimAct4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimAct4.AutoSize = True
        Me.FrontPicTimAct4.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimAct4.FlatAppearance.BorderSize = 0
        Me.FrontPicTimAct4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimAct4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimAct4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimAct4.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimAct4.Location = New System.Drawing.Point(797, 104)
        Me.FrontPicTimAct4.Name = "FrontPicTimAct4"
        Me.FrontPicTimAct4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimAct4.Size = New System.Drawing.Size(12, 18)
        Me.FrontPicTimAct4.TabIndex = 1929
        Me.ToolTip2.SetToolTip(Me.FrontPicTimAct4, "Activar movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las fotografías.")
        Me.FrontPicTimAct4.UseVisualStyleBackColor = False
        '
        'FrontPicTimActAll
        '
        Me.FrontPicTimActAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FrontPicTimActAll.AutoSize = True
        Me.FrontPicTimActAll.BackColor = System.Drawing.Color.Black
        Me.FrontPicTimActAll.FlatAppearance.BorderSize = 0
        Me.FrontPicTimActAll.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.FrontPicTimActAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicTimActAll.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicTimActAll.ForeColor = System.Drawing.Color.White
        Me.FrontPicTimActAll.Location = New System.Drawing.Point(797, 129)
        Me.FrontPicTimActAll.Name = "FrontPicTimActAll"
        Me.FrontPicTimActAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicTimActAll.Size = New System.Drawing.Size(12, 24)
        Me.FrontPicTimActAll.TabIndex = 1930
        Me.ToolTip2.SetToolTip(Me.FrontPicTimActAll, "Select and activate all pictures movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar y Activar" & _
        " Movimiento en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todas las fotografías.")
        Me.FrontPicTimActAll.UseVisualStyleBackColor = False
        '
        'Label781
        '
        Me.Label781.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label781.AutoSize = True
        Me.Label781.BackColor = System.Drawing.Color.Transparent
        Me.Label781.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.ForeColor = System.Drawing.Color.White
        Me.Label781.Location = New System.Drawing.Point(519, 135)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(39, 11)
        Me.Label781.TabIndex = 1702
        Me.Label781.Text = "Select All:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FrntPicLocSv1
        '
        Me.FrntPicLocSv1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv1.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv1.Location = New System.Drawing.Point(201, 30)
        Me.FrntPicLocSv1.Name = "FrntPicLocSv1"
        Me.FrntPicLocSv1.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv1.TabIndex = 1932
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv1, "Goto and Save Front Picture 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la dirección para la fotografía 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrntPicLocSv1.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv2
        '
        Me.FrntPicLocSv2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv2.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv2.Location = New System.Drawing.Point(201, 55)
        Me.FrntPicLocSv2.Name = "FrntPicLocSv2"
        Me.FrntPicLocSv2.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv2.TabIndex = 1933
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv2, "Goto and Save Front Picture 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la dirección para la fotografía 2.")
        Me.FrntPicLocSv2.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv3
        '
        Me.FrntPicLocSv3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv3.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv3.Location = New System.Drawing.Point(201, 80)
        Me.FrntPicLocSv3.Name = "FrntPicLocSv3"
        Me.FrntPicLocSv3.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv3.TabIndex = 1934
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv3, "Goto and Save Front Picture 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la dirección para la fotografía 3.")
        Me.FrntPicLocSv3.UseVisualStyleBackColor = True
        '
        'FrntPicLocSv4
        '
        Me.FrntPicLocSv4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrntPicLocSv4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrntPicLocSv4.Image = My.Resources.Resources.bullet_add_2
        Me.FrntPicLocSv4.Location = New System.Drawing.Point(201, 105)
        Me.FrntPicLocSv4.Name = "FrntPicLocSv4"
        Me.FrntPicLocSv4.Size = New System.Drawing.Size(16, 16)
        Me.FrntPicLocSv4.TabIndex = 1935
        Me.ToolTip2.SetToolTip(Me.FrntPicLocSv4, "Goto and Save Front Picture 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guardar la dirección para la fotografía 4.")
        Me.FrntPicLocSv4.UseVisualStyleBackColor = True
        '
        'Label357
        '
        Me.Label357.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label357.AutoSize = True
        Me.Label357.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label357.Location = New System.Drawing.Point(590, 6)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(73, 13)
        Me.Label357.TabIndex = 1936
        Me.Label357.Text = "Front Pictures"
        '
        'Label359
        '
        Me.Label359.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label359.AutoSize = True
        Me.Label359.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label359.Location = New System.Drawing.Point(682, 6)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(80, 13)
        Me.Label359.TabIndex = 1937
        Me.Label359.Text = "Screen Pictures"
        '
        'FrontSelect1
        '
        Me.FrontSelect1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect1.AutoSize = True
        Me.FrontSelect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect1.ForeColor = System.Drawing.Color.White
        Me.FrontSelect1.Location = New System.Drawing.Point(620, 32)
        Me.FrontSelect1.Name = "FrontSelect1"
        Me.FrontSelect1.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect1.TabIndex = 1938
        Me.ToolTip2.SetToolTip(Me.FrontSelect1, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Frente # 1.")
        Me.FrontSelect1.UseVisualStyleBackColor = True
        '
        'ExternPicSelect1
        '
        Me.ExternPicSelect1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect1.AutoSize = True
        Me.ExternPicSelect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect1.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect1.Location = New System.Drawing.Point(716, 32)
        Me.ExternPicSelect1.Name = "ExternPicSelect1"
        Me.ExternPicSelect1.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect1.TabIndex = 1940
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect1, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Ex" & _
        "terno.")
        Me.ExternPicSelect1.UseVisualStyleBackColor = True
        '
        'FrontSelecAll1
        '
        Me.FrontSelecAll1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelecAll1.AutoSize = True
        Me.FrontSelecAll1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontSelecAll1.FlatAppearance.BorderSize = 0
        Me.FrontSelecAll1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelecAll1.ForeColor = System.Drawing.Color.White
        Me.FrontSelecAll1.Location = New System.Drawing.Point(620, 135)
        Me.FrontSelecAll1.Name = "FrontSelecAll1"
        Me.FrontSelecAll1.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelecAll1.TabIndex = 1941
        Me.ToolTip2.SetToolTip(Me.FrontSelecAll1, "Select All." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Todos.")
        Me.FrontSelecAll1.UseVisualStyleBackColor = True
        '
        'ExternalSelecAll1
        '
        Me.ExternalSelecAll1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternalSelecAll1.AutoSize = True
        Me.ExternalSelecAll1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExternalSelecAll1.FlatAppearance.BorderSize = 0
        Me.ExternalSelecAll1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternalSelecAll1.ForeColor = System.Drawing.Color.White
        Me.ExternalSelecAll1.Location = New System.Drawing.Point(716, 135)
        Me.ExternalSelecAll1.Name = "ExternalSelecAll1"
        Me.ExternalSelecAll1.Size = New System.Drawing.Size(12, 11)
        Me.ExternalSelecAll1.TabIndex = 1942
        Me.ToolTip2.SetToolTip(Me.ExternalSelecAll1, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Ex" & _
        "terno.")
        Me.ExternalSelecAll1.UseVisualStyleBackColor = True
        '
        'picsizemovNeg1
        '
        Me.picsizemovNeg1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg1.AutoSize = True
        Me.picsizemovNeg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg1.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg1.Location = New System.Drawing.Point(269, 32)
        Me.picsizemovNeg1.Name = "picsizemovNeg1"
        Me.picsizemovNeg1.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg1.TabIndex = 1944
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg1, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Reduc" & _
        "ir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovNeg1.UseVisualStyleBackColor = True
        '
        'picsizemovPos1
        '
        Me.picsizemovPos1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos1.AutoSize = True
        Me.picsizemovPos1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos1.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos1.Location = New System.Drawing.Point(248, 32)
        Me.picsizemovPos1.Name = "picsizemovPos1"
        Me.picsizemovPos1.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos1.TabIndex = 1945
        Me.ToolTip2.SetToolTip(Me.picsizemovPos1, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para I" & _
        "ncrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos1.UseVisualStyleBackColor = True
        '
        'picsizemovPos2
        '
        Me.picsizemovPos2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos2.AutoSize = True
        Me.picsizemovPos2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos2.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos2.Location = New System.Drawing.Point(248, 57)
        Me.picsizemovPos2.Name = "picsizemovPos2"
        Me.picsizemovPos2.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos2.TabIndex = 1946
        Me.ToolTip2.SetToolTip(Me.picsizemovPos2, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para I" & _
        "ncrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos2.UseVisualStyleBackColor = True
        '
        'picsizemovPos3
        '
        Me.picsizemovPos3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos3.AutoSize = True
        Me.picsizemovPos3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos3.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos3.Location = New System.Drawing.Point(248, 82)
        Me.picsizemovPos3.Name = "picsizemovPos3"
        Me.picsizemovPos3.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos3.TabIndex = 1947
        Me.ToolTip2.SetToolTip(Me.picsizemovPos3, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para I" & _
        "ncrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos3.UseVisualStyleBackColor = True
        '
        'picsizemovPos4
        '
        Me.picsizemovPos4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos4.AutoSize = True
        Me.picsizemovPos4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos4.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos4.Location = New System.Drawing.Point(248, 107)
        Me.picsizemovPos4.Name = "picsizemovPos4"
        Me.picsizemovPos4.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos4.TabIndex = 1948
        Me.ToolTip2.SetToolTip(Me.picsizemovPos4, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para I" & _
        "ncrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos4.UseVisualStyleBackColor = True
        '
        'picsizemovNeg2
        '
        Me.picsizemovNeg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg2.AutoSize = True
        Me.picsizemovNeg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg2.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg2.Location = New System.Drawing.Point(269, 57)
        Me.picsizemovNeg2.Name = "picsizemovNeg2"
        Me.picsizemovNeg2.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg2.TabIndex = 1949
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg2, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Reduc" & _
        "ir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg2.UseVisualStyleBackColor = True
        '
        'picsizemovNeg3
        '
        Me.picsizemovNeg3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg3.AutoSize = True
        Me.picsizemovNeg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg3.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg3.Location = New System.Drawing.Point(269, 82)
        Me.picsizemovNeg3.Name = "picsizemovNeg3"
        Me.picsizemovNeg3.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg3.TabIndex = 1950
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg3, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Reduc" & _
        "ir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg3.UseVisualStyleBackColor = True
        '
        'picsizemovNeg4
        '
        Me.picsizemovNeg4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg4.AutoSize = True
        Me.picsizemovNeg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg4.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg4.Location = New System.Drawing.Point(269, 107)
        Me.picsizemovNeg4.Name = "picsizemovNeg4"
        Me.picsizemovNeg4.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg4.TabIndex = 1951
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg4, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Reduc" & _
        "ir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg4.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(248, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(12, 13)
        Me.Label61.TabIndex = 1952
        Me.Label61.Text = "+"
        '
        'Label613
        '
        Me.Label613.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label613.AutoSize = True
        Me.Label613.ForeColor = System.Drawing.Color.White
        Me.Label613.Location = New System.Drawing.Point(270, 6)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(10, 13)
        Me.Label613.TabIndex = 1953
        Me.Label613.Text = "-"
        '
        'Label1117
        '
        Me.Label1117.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1117.AutoSize = True
        Me.Label1117.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1117.Location = New System.Drawing.Point(4, 6)
        Me.Label1117.Name = "Label1117"
        Me.Label1117.Size = New System.Drawing.Size(48, 13)
        Me.Label1117.TabIndex = 1954
        Me.Label1117.Text = "Picture #"
        '
        'LoadFrameTxtCont
        '
        Me.LoadFrameTxtCont.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadFrameTxtCont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadFrameTxtCont.FlatAppearance.BorderSize = 0
        Me.LoadFrameTxtCont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadFrameTxtCont.Image = My.Resources.Resources.bullet_add_1
        Me.LoadFrameTxtCont.Location = New System.Drawing.Point(247, 133)
        Me.LoadFrameTxtCont.Name = "LoadFrameTxtCont"
        Me.LoadFrameTxtCont.Size = New System.Drawing.Size(14, 16)
        Me.LoadFrameTxtCont.TabIndex = 1955
        Me.ToolTip2.SetToolTip(Me.LoadFrameTxtCont, "Load the Frame Text Controller." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Controlador de los Cuadros y T" & _
        "extos.")
        Me.LoadFrameTxtCont.UseVisualStyleBackColor = True
        '
        'CloseFrameTxtCont
        '
        Me.CloseFrameTxtCont.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseFrameTxtCont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseFrameTxtCont.FlatAppearance.BorderSize = 0
        Me.CloseFrameTxtCont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseFrameTxtCont.Image = My.Resources.Resources.bullet_add_2
        Me.CloseFrameTxtCont.Location = New System.Drawing.Point(268, 133)
        Me.CloseFrameTxtCont.Name = "CloseFrameTxtCont"
        Me.CloseFrameTxtCont.Size = New System.Drawing.Size(14, 16)
        Me.CloseFrameTxtCont.TabIndex = 1956
        Me.ToolTip2.SetToolTip(Me.CloseFrameTxtCont, "Close the Frame Text Controller." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Controlador de los Cuadros " & _
        "y Textos.")
        Me.CloseFrameTxtCont.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.Black
        Me.TabPage25.Controls.Add(Me.TableLayoutPanel37)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(845, 163)
        Me.TabPage25.TabIndex = 7
        Me.TabPage25.Text = "Moving Front / External Pictures II"
        Me.ToolTip1.SetToolTip(Me.TabPage25, "Movimiento de fotografías delanteras y externas II.")
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel37.ColumnCount = 14
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.802!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.64104!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.64104!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.641594!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.135179!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.521018!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.64104!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.845444!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.910316!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.4823!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.00222!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.736812!))
        Me.TableLayoutPanel37.Controls.Add(Me.ExternPicSelect8, 12, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.ExternPicSelect7, 12, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.ExternPicSelect6, 12, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontSelect8, 11, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontSelect7, 11, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontSelect6, 11, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.Label765, 13, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label766, 10, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.ResetFrntPicLocSvs2, 2, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.Label777, 9, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicX6, 1, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicX5, 1, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.Label780, 8, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label785, 7, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicY7, 2, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicY6, 2, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicY5, 2, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicchk6, 0, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicchk5, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicchk7, 0, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicX7, 1, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.Label786, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label787, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label788, 3, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label789, 6, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicX8, 1, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicchk8, 0, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicW5, 7, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicY8, 2, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicH5, 8, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicZoom6, 6, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicW6, 7, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicH6, 8, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicZoom7, 6, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicZoom8, 6, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicH7, 8, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicW8, 7, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicH8, 8, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicW7, 7, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimAct5, 13, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicZoom5, 6, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.ResetFrntPicZoomSvs2, 8, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.Label790, 7, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.Label791, 1, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicSZSv5, 9, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicSZSv6, 9, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicSZSv7, 9, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicSZSv8, 9, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimng5, 10, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimng6, 10, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimng7, 10, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimng8, 10, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimAct6, 13, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimAct7, 13, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimAct8, 13, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontPicTimActAll2, 13, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.Label792, 10, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicLocSv5, 3, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicLocSv6, 3, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicLocSv7, 3, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.FrntPicLocSv8, 3, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.Label775, 11, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label893, 12, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontSelect5, 11, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.ExternPicSelect5, 12, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.FrontSelecAll2, 11, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.ExternalSelecAll2, 12, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovPos5, 4, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovNeg5, 5, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovPos6, 4, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovNeg6, 5, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovPos7, 4, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovNeg7, 5, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovPos8, 4, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.picsizemovNeg8, 5, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.Label614, 4, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label654, 5, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label897, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LoadFrameTxtCont2, 4, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.CloseFrameTxtCont2, 5, 5)
        Me.TableLayoutPanel37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 6
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
    End Sub

End Class
