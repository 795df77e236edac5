Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'ActivarSelectores1
        '
        Me.ActivarSelectores1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActivarSelectores1.AutoSize = True
        Me.ActivarSelectores1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarSelectores1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarSelectores1.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActivarSelectores1.Location = New System.Drawing.Point(6, 17)
        Me.ActivarSelectores1.Name = "ActivarSelectores1"
        Me.ActivarSelectores1.Size = New System.Drawing.Size(61, 17)
        Me.ActivarSelectores1.TabIndex = 1593
        Me.ActivarSelectores1.Text = "Activate"
        Me.ToolTip1.SetToolTip(Me.ActivarSelectores1, "Activar Selectores.")
        Me.ActivarSelectores1.UseVisualStyleBackColor = True
        '
        'CompOp4
        '
        Me.CompOp4.AutoSize = True
        Me.CompOp4.BackColor = System.Drawing.Color.Black
        Me.CompOp4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CompOp4.ForeColor = System.Drawing.Color.White
        Me.CompOp4.Location = New System.Drawing.Point(113, 16)
        Me.CompOp4.Name = "CompOp4"
        Me.CompOp4.Size = New System.Drawing.Size(13, 12)
        Me.CompOp4.TabIndex = 1422
        Me.CompOp4.UseVisualStyleBackColor = False
        Me.CompOp4.Visible = False
        '
        'TabPage42
        '
        Me.TabPage42.BackColor = System.Drawing.Color.Black
        Me.TabPage42.Controls.Add(Me.FotoScrollingChk1)
        Me.TabPage42.Controls.Add(Me.PicScrollTimingInput1)
        Me.TabPage42.Controls.Add(Me.CloseWPTPnlMnu2)
        Me.TabPage42.Controls.Add(Me.Label847)
        Me.TabPage42.Controls.Add(Me.PicScrollTInputAcross1)
        Me.TabPage42.Controls.Add(Me.Label845)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(836, 51)
        Me.TabPage42.TabIndex = 1
        Me.TabPage42.Text = "Main Pictures Frames Options II"
        '
        'FotoScrollingChk1
        '
        Me.FotoScrollingChk1.AutoSize = True
        Me.FotoScrollingChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FotoScrollingChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotoScrollingChk1.ForeColor = System.Drawing.Color.White
        Me.FotoScrollingChk1.Location = New System.Drawing.Point(8, 17)
        Me.FotoScrollingChk1.Name = "FotoScrollingChk1"
        Me.FotoScrollingChk1.Size = New System.Drawing.Size(136, 17)
        Me.FotoScrollingChk1.TabIndex = 1621
        Me.FotoScrollingChk1.Text = "Picture Frames Scrolling"
        Me.ToolTip2.SetToolTip(Me.FotoScrollingChk1, "Fotografías en Desplazamiento.")
        Me.FotoScrollingChk1.UseVisualStyleBackColor = True
        '
        'PicScrollTimingInput1
        '
        Me.PicScrollTimingInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicScrollTimingInput1.Location = New System.Drawing.Point(152, 15)
        Me.PicScrollTimingInput1.MaxLength = 4
        Me.PicScrollTimingInput1.Name = "PicScrollTimingInput1"
        Me.PicScrollTimingInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicScrollTimingInput1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicScrollTimingInput1.TabIndex = 1622
        Me.PicScrollTimingInput1.Text = "10"
        Me.PicScrollTimingInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicScrollTimingInput1, "Sequencia del Desplazamiento.")
        '
        'CloseWPTPnlMnu2
        '
        Me.CloseWPTPnlMnu2.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu2.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu2.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu2.Name = "CloseWPTPnlMnu2"
        Me.CloseWPTPnlMnu2.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu2.TabIndex = 1632
        Me.CloseWPTPnlMnu2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu2, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.ForeColor = System.Drawing.Color.White
        Me.Label847.Location = New System.Drawing.Point(188, 20)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(66, 13)
        Me.Label847.TabIndex = 1623
        Me.Label847.Text = "Scroll Timing"
        '
        'PicScrollTInputAcross1
        '
        Me.PicScrollTInputAcross1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicScrollTInputAcross1.Location = New System.Drawing.Point(266, 15)
        Me.PicScrollTInputAcross1.MaxLength = 4
        Me.PicScrollTInputAcross1.Name = "PicScrollTInputAcross1"
        Me.PicScrollTInputAcross1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicScrollTInputAcross1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicScrollTInputAcross1.TabIndex = 1624
        Me.PicScrollTInputAcross1.Text = "10"
        Me.PicScrollTInputAcross1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicScrollTInputAcross1, "Sequencia del Ancho.")
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.ForeColor = System.Drawing.Color.White
        Me.Label845.Location = New System.Drawing.Point(302, 20)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(97, 13)
        Me.Label845.TabIndex = 1625
        Me.Label845.Text = "Scroll Timing Width"
        '
        'TabPage50
        '
        Me.TabPage50.BackColor = System.Drawing.Color.Black
        Me.TabPage50.Controls.Add(Me.CloseWPTPnlMnu3)
        Me.TabPage50.Controls.Add(Me.Label858)
        Me.TabPage50.Controls.Add(Me.PictureSizingInp1)
        Me.TabPage50.Controls.Add(Me.PictureGroSizingChk1)
        Me.TabPage50.Controls.Add(Me.PicShrinkSizeChk1)
        Me.TabPage50.Controls.Add(Me.Label859)
        Me.TabPage50.Controls.Add(Me.PictureGroSizingInp1)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Size = New System.Drawing.Size(836, 51)
        Me.TabPage50.TabIndex = 2
        Me.TabPage50.Text = "Picture Frames Enlarging / Shortening Option"
        '
        'CloseWPTPnlMnu3
        '
        Me.CloseWPTPnlMnu3.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu3.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu3.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu3.Name = "CloseWPTPnlMnu3"
        Me.CloseWPTPnlMnu3.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu3.TabIndex = 1633
        Me.CloseWPTPnlMnu3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu3, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label858
        '
        Me.Label858.AutoSize = True
        Me.Label858.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label858.ForeColor = System.Drawing.Color.White
        Me.Label858.Location = New System.Drawing.Point(468, 20)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(69, 13)
        Me.Label858.TabIndex = 1628
        Me.Label858.Text = "Shrink Timing"
        '
        'PictureSizingInp1
        '
        Me.PictureSizingInp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureSizingInp1.Location = New System.Drawing.Point(433, 16)
        Me.PictureSizingInp1.MaxLength = 4
        Me.PictureSizingInp1.Name = "PictureSizingInp1"
        Me.PictureSizingInp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureSizingInp1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PictureSizingInp1.TabIndex = 1627
        Me.PictureSizingInp1.Text = "1"
        Me.PictureSizingInp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PictureSizingInp1, "Sequencia del Achicamiento.")
        '
        'PictureGroSizingChk1
        '
        Me.PictureGroSizingChk1.AutoSize = True
        Me.PictureGroSizingChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureGroSizingChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureGroSizingChk1.ForeColor = System.Drawing.Color.White
        Me.PictureGroSizingChk1.Location = New System.Drawing.Point(8, 17)
        Me.PictureGroSizingChk1.Name = "PictureGroSizingChk1"
        Me.PictureGroSizingChk1.Size = New System.Drawing.Size(131, 17)
        Me.PictureGroSizingChk1.TabIndex = 1629
        Me.PictureGroSizingChk1.Text = "Picture Frames Enlarge"
        Me.ToolTip2.SetToolTip(Me.PictureGroSizingChk1, "Agrandar El Tamaño de los Cuadros Sequencialmente.")
        Me.PictureGroSizingChk1.UseVisualStyleBackColor = True
        '
        'PicShrinkSizeChk1
        '
        Me.PicShrinkSizeChk1.AutoSize = True
        Me.PicShrinkSizeChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicShrinkSizeChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicShrinkSizeChk1.ForeColor = System.Drawing.Color.White
        Me.PicShrinkSizeChk1.Location = New System.Drawing.Point(296, 17)
        Me.PicShrinkSizeChk1.Name = "PicShrinkSizeChk1"
        Me.PicShrinkSizeChk1.Size = New System.Drawing.Size(125, 17)
        Me.PicShrinkSizeChk1.TabIndex = 1626
        Me.PicShrinkSizeChk1.Text = "Picture Frames Shrink"
        Me.ToolTip2.SetToolTip(Me.PicShrinkSizeChk1, "Achicar el Tamaño de los Cuadros Sequencialmente.")
        Me.PicShrinkSizeChk1.UseVisualStyleBackColor = True
        '
        'Label859
        '
        Me.Label859.AutoSize = True
        Me.Label859.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label859.ForeColor = System.Drawing.Color.White
        Me.Label859.Location = New System.Drawing.Point(180, 20)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(100, 13)
        Me.Label859.TabIndex = 1631
        Me.Label859.Text = "Enlargement Timing"
        '
        'PictureGroSizingInp1
        '
        Me.PictureGroSizingInp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureGroSizingInp1.Location = New System.Drawing.Point(145, 16)
        Me.PictureGroSizingInp1.MaxLength = 4
        Me.PictureGroSizingInp1.Name = "PictureGroSizingInp1"
        Me.PictureGroSizingInp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureGroSizingInp1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PictureGroSizingInp1.TabIndex = 1630
        Me.PictureGroSizingInp1.Text = "1"
        Me.PictureGroSizingInp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PictureGroSizingInp1, "Sequencia del Agrandado.")
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.Color.Black
        Me.TabPage52.Controls.Add(Me.CloseWPTPnlMnu4)
        Me.TabPage52.Controls.Add(Me.Label222)
        Me.TabPage52.Controls.Add(Me.PicShrGroSizeMixChk1)
        Me.TabPage52.Controls.Add(Me.Label223)
        Me.TabPage52.Controls.Add(Me.PicShrSizeMixInp1)
        Me.TabPage52.Controls.Add(Me.PicShrGroSizeMixInp1)
        Me.TabPage52.Location = New System.Drawing.Point(4, 22)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Size = New System.Drawing.Size(836, 51)
        Me.TabPage52.TabIndex = 4
        Me.TabPage52.Text = "Picture Frames Size Mix Option"
        '
        'CloseWPTPnlMnu4
        '
        Me.CloseWPTPnlMnu4.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu4.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu4.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu4.Name = "CloseWPTPnlMnu4"
        Me.CloseWPTPnlMnu4.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu4.TabIndex = 1637
        Me.CloseWPTPnlMnu4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu4, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(193, 20)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(100, 13)
        Me.Label222.TabIndex = 1634
        Me.Label222.Text = "Enlargement Timing"
        '
        'PicShrGroSizeMixChk1
        '
        Me.PicShrGroSizeMixChk1.AutoSize = True
        Me.PicShrGroSizeMixChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicShrGroSizeMixChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicShrGroSizeMixChk1.ForeColor = System.Drawing.Color.White
        Me.PicShrGroSizeMixChk1.Location = New System.Drawing.Point(8, 17)
        Me.PicShrGroSizeMixChk1.Name = "PicShrGroSizeMixChk1"
        Me.PicShrGroSizeMixChk1.Size = New System.Drawing.Size(141, 17)
        Me.PicShrGroSizeMixChk1.TabIndex = 1632
        Me.PicShrGroSizeMixChk1.Text = "Picture Frames Sizing Mix"
        Me.ToolTip2.SetToolTip(Me.PicShrGroSizeMixChk1, "Mezcla deTamaños en los Cuadros Sequencialmente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicShrGroSizeMixChk1.UseVisualStyleBackColor = True
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.White
        Me.Label223.Location = New System.Drawing.Point(342, 20)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(69, 13)
        Me.Label223.TabIndex = 1636
        Me.Label223.Text = "Shrink Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicShrSizeMixInp1
        '
        Me.PicShrSizeMixInp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicShrSizeMixInp1.Location = New System.Drawing.Point(307, 16)
        Me.PicShrSizeMixInp1.MaxLength = 4
        Me.PicShrSizeMixInp1.Name = "PicShrSizeMixInp1"
        Me.PicShrSizeMixInp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicShrSizeMixInp1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicShrSizeMixInp1.TabIndex = 1635
        Me.PicShrSizeMixInp1.Text = "1"
        Me.PicShrSizeMixInp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicShrSizeMixInp1, "Sincronicación del Achicamiento en el Mixeo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicShrGroSizeMixInp1
        '
        Me.PicShrGroSizeMixInp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicShrGroSizeMixInp1.Location = New System.Drawing.Point(158, 16)
        Me.PicShrGroSizeMixInp1.MaxLength = 4
        Me.PicShrGroSizeMixInp1.Name = "PicShrGroSizeMixInp1"
        Me.PicShrGroSizeMixInp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicShrGroSizeMixInp1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicShrGroSizeMixInp1.TabIndex = 1633
        Me.PicShrGroSizeMixInp1.Text = "1"
        Me.PicShrGroSizeMixInp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicShrGroSizeMixInp1, "Sincronicación del Agrandamiento en el Mixeo.")
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.Color.Black
        Me.TabPage51.Controls.Add(Me.CloseWPTPnlMnu5)
        Me.TabPage51.Controls.Add(Me.Label971)
        Me.TabPage51.Controls.Add(Me.Label970)
        Me.TabPage51.Controls.Add(Me.Label969)
        Me.TabPage51.Controls.Add(Me.Label968)
        Me.TabPage51.Controls.Add(Me.Label967)
        Me.TabPage51.Controls.Add(Me.Label966)
        Me.TabPage51.Controls.Add(Me.Label965)
        Me.TabPage51.Controls.Add(Me.Label964)
        Me.TabPage51.Controls.Add(Me.PicListSaved8)
        Me.TabPage51.Controls.Add(Me.PicListSaved7)
        Me.TabPage51.Controls.Add(Me.PicListSaved6)
        Me.TabPage51.Controls.Add(Me.PicListSaved5)
        Me.TabPage51.Controls.Add(Me.PicListSaved4)
        Me.TabPage51.Controls.Add(Me.PicListSaved3)
        Me.TabPage51.Controls.Add(Me.PicListSaved2)
        Me.TabPage51.Controls.Add(Me.PicListSaved1)
        Me.TabPage51.Location = New System.Drawing.Point(4, 22)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Size = New System.Drawing.Size(836, 51)
        Me.TabPage51.TabIndex = 5
        Me.TabPage51.Text = "Saved Pictures Addresses"
        '
        'CloseWPTPnlMnu5
        '
        Me.CloseWPTPnlMnu5.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu5.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu5.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu5.Name = "CloseWPTPnlMnu5"
        Me.CloseWPTPnlMnu5.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu5.TabIndex = 1667
        Me.CloseWPTPnlMnu5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu5, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Location = New System.Drawing.Point(700, 19)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(16, 13)
        Me.Label971.TabIndex = 1666
        Me.Label971.Text = "8:"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Location = New System.Drawing.Point(599, 19)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(16, 13)
        Me.Label970.TabIndex = 1666
        Me.Label970.Text = "7:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Location = New System.Drawing.Point(498, 19)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(16, 13)
        Me.Label969.TabIndex = 1666
        Me.Label969.Text = "6:"
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(396, 19)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(16, 13)
        Me.Label968.TabIndex = 1666
        Me.Label968.Text = "5:"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Location = New System.Drawing.Point(299, 19)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(16, 13)
        Me.Label967.TabIndex = 1666
        Me.Label967.Text = "4:"
        '
        'Label966
        '
        Me.Label966.AutoSize = True
        Me.Label966.Location = New System.Drawing.Point(201, 19)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(16, 13)
        Me.Label966.TabIndex = 1666
        Me.Label966.Text = "3:"
        '
        'Label965
        '
        Me.Label965.AutoSize = True
        Me.Label965.Location = New System.Drawing.Point(104, 19)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(16, 13)
        Me.Label965.TabIndex = 1666
        Me.Label965.Text = "2:"
        '
        'Label964
        '
        Me.Label964.AutoSize = True
        Me.Label964.Location = New System.Drawing.Point(5, 19)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(16, 13)
        Me.Label964.TabIndex = 77
        Me.Label964.Text = "1:"
        '
        'PicListSaved8
        '
        Me.PicListSaved8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved8.Location = New System.Drawing.Point(719, 16)
        Me.PicListSaved8.Name = "PicListSaved8"
        Me.PicListSaved8.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved8.TabIndex = 76
        Me.ToolTip2.SetToolTip(Me.PicListSaved8, "Picture Saved For Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved7
        '
        Me.PicListSaved7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved7.Location = New System.Drawing.Point(618, 16)
        Me.PicListSaved7.Name = "PicListSaved7"
        Me.PicListSaved7.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved7.TabIndex = 75
        Me.ToolTip2.SetToolTip(Me.PicListSaved7, "Picture Saved For Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved6
        '
        Me.PicListSaved6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved6.Location = New System.Drawing.Point(517, 16)
        Me.PicListSaved6.Name = "PicListSaved6"
        Me.PicListSaved6.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved6.TabIndex = 74
        Me.ToolTip2.SetToolTip(Me.PicListSaved6, "Picture Saved For Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved5
        '
        Me.PicListSaved5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved5.Location = New System.Drawing.Point(415, 16)
        Me.PicListSaved5.Name = "PicListSaved5"
        Me.PicListSaved5.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved5.TabIndex = 73
        Me.ToolTip2.SetToolTip(Me.PicListSaved5, "Picture Saved For Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved4
        '
        Me.PicListSaved4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved4.Location = New System.Drawing.Point(316, 16)
        Me.PicListSaved4.Name = "PicListSaved4"
        Me.PicListSaved4.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved4.TabIndex = 72
        Me.ToolTip2.SetToolTip(Me.PicListSaved4, "Picture Saved For Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved3
        '
        Me.PicListSaved3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved3.Location = New System.Drawing.Point(219, 16)
        Me.PicListSaved3.Name = "PicListSaved3"
        Me.PicListSaved3.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved3.TabIndex = 71
        Me.ToolTip2.SetToolTip(Me.PicListSaved3, "Picture Saved For Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved2
        '
        Me.PicListSaved2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved2.Location = New System.Drawing.Point(120, 16)
        Me.PicListSaved2.Name = "PicListSaved2"
        Me.PicListSaved2.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved2.TabIndex = 70
        Me.ToolTip2.SetToolTip(Me.PicListSaved2, "Picture Saved For Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved1
        '
        Me.PicListSaved1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved1.Location = New System.Drawing.Point(23, 16)
        Me.PicListSaved1.Name = "PicListSaved1"
        Me.PicListSaved1.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved1.TabIndex = 69
        Me.ToolTip2.SetToolTip(Me.PicListSaved1, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabPage66
        '
        Me.TabPage66.BackColor = System.Drawing.Color.Black
        Me.TabPage66.Controls.Add(Me.CloseWPTPnlMnu5a)
        Me.TabPage66.Controls.Add(Me.Label1247)
        Me.TabPage66.Controls.Add(Me.TimesMoved8)
        Me.TabPage66.Controls.Add(Me.Label1249)
        Me.TabPage66.Controls.Add(Me.TimesMoved7)
        Me.TabPage66.Controls.Add(Me.Label1251)
        Me.TabPage66.Controls.Add(Me.TimesMoved6)
        Me.TabPage66.Controls.Add(Me.Label1253)
        Me.TabPage66.Controls.Add(Me.TimesMoved5)
        Me.TabPage66.Controls.Add(Me.Label1245)
        Me.TabPage66.Controls.Add(Me.TimesMoved4)
        Me.TabPage66.Controls.Add(Me.Label1243)
        Me.TabPage66.Controls.Add(Me.TimesMoved3)
        Me.TabPage66.Controls.Add(Me.Label1241)
        Me.TabPage66.Controls.Add(Me.TimesMoved2)
        Me.TabPage66.Controls.Add(Me.Label1240)
        Me.TabPage66.Controls.Add(Me.TimesMoved1)
        Me.TabPage66.Location = New System.Drawing.Point(4, 22)
        Me.TabPage66.Name = "TabPage66"
        Me.TabPage66.Size = New System.Drawing.Size(836, 51)
        Me.TabPage66.TabIndex = 6
        Me.TabPage66.Text = "Pictures Statistics"
        Me.ToolTip1.SetToolTip(Me.TabPage66, "Estadísticas de las fotografías")
        '
        'CloseWPTPnlMnu5a
        '
        Me.CloseWPTPnlMnu5a.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu5a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu5a.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu5a.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu5a.Name = "CloseWPTPnlMnu5a"
        Me.CloseWPTPnlMnu5a.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu5a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu5a.TabIndex = 1668
        Me.CloseWPTPnlMnu5a.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu5a, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label1247
        '
        Me.Label1247.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1247.AutoSize = True
        Me.Label1247.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1247.Location = New System.Drawing.Point(639, 28)
        Me.Label1247.Name = "Label1247"
        Me.Label1247.Size = New System.Drawing.Size(48, 13)
        Me.Label1247.TabIndex = 1666
        Me.Label1247.Text = "Frame 8:"
        '
        'TimesMoved8
        '
        Me.TimesMoved8.AutoSize = True
        Me.TimesMoved8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved8.Location = New System.Drawing.Point(693, 29)
        Me.TimesMoved8.Name = "TimesMoved8"
        Me.TimesMoved8.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved8.TabIndex = 1665
        Me.TimesMoved8.Text = "0"
        Me.TimesMoved8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved8, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1249
        '
        Me.Label1249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1249.AutoSize = True
        Me.Label1249.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1249.Location = New System.Drawing.Point(639, 11)
        Me.Label1249.Name = "Label1249"
        Me.Label1249.Size = New System.Drawing.Size(48, 13)
        Me.Label1249.TabIndex = 1664
        Me.Label1249.Text = "Frame 7:"
        '
        'TimesMoved7
        '
        Me.TimesMoved7.AutoSize = True
        Me.TimesMoved7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved7.Location = New System.Drawing.Point(693, 12)
        Me.TimesMoved7.Name = "TimesMoved7"
        Me.TimesMoved7.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved7.TabIndex = 1663
        Me.TimesMoved7.Text = "0"
        Me.TimesMoved7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved7, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1251
        '
        Me.Label1251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1251.AutoSize = True
        Me.Label1251.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1251.Location = New System.Drawing.Point(440, 28)
        Me.Label1251.Name = "Label1251"
        Me.Label1251.Size = New System.Drawing.Size(48, 13)
        Me.Label1251.TabIndex = 1662
        Me.Label1251.Text = "Frame 6:"
        '
        'TimesMoved6
        '
        Me.TimesMoved6.AutoSize = True
        Me.TimesMoved6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved6.Location = New System.Drawing.Point(494, 29)
        Me.TimesMoved6.Name = "TimesMoved6"
        Me.TimesMoved6.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved6.TabIndex = 1661
        Me.TimesMoved6.Text = "0"
        Me.TimesMoved6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved6, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1253
        '
        Me.Label1253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1253.AutoSize = True
        Me.Label1253.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1253.Location = New System.Drawing.Point(440, 10)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(48, 13)
        Me.Label1253.TabIndex = 1660
        Me.Label1253.Text = "Frame 5:"
        '
        'TimesMoved5
        '
        Me.TimesMoved5.AutoSize = True
        Me.TimesMoved5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved5.Location = New System.Drawing.Point(494, 11)
        Me.TimesMoved5.Name = "TimesMoved5"
        Me.TimesMoved5.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved5.TabIndex = 1659
        Me.TimesMoved5.Text = "0"
        Me.TimesMoved5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved5, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1245
        '
        Me.Label1245.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1245.AutoSize = True
        Me.Label1245.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1245.Location = New System.Drawing.Point(237, 28)
        Me.Label1245.Name = "Label1245"
        Me.Label1245.Size = New System.Drawing.Size(48, 13)
        Me.Label1245.TabIndex = 1658
        Me.Label1245.Text = "Frame 4:"
        '
        'TimesMoved4
        '
        Me.TimesMoved4.AutoSize = True
        Me.TimesMoved4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved4.Location = New System.Drawing.Point(291, 29)
        Me.TimesMoved4.Name = "TimesMoved4"
        Me.TimesMoved4.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved4.TabIndex = 1657
        Me.TimesMoved4.Text = "0"
        Me.TimesMoved4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved4, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1243
        '
        Me.Label1243.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1243.AutoSize = True
        Me.Label1243.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1243.Location = New System.Drawing.Point(237, 11)
        Me.Label1243.Name = "Label1243"
        Me.Label1243.Size = New System.Drawing.Size(48, 13)
        Me.Label1243.TabIndex = 1656
        Me.Label1243.Text = "Frame 3:"
        '
        'TimesMoved3
        '
        Me.TimesMoved3.AutoSize = True
        Me.TimesMoved3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved3.Location = New System.Drawing.Point(291, 12)
        Me.TimesMoved3.Name = "TimesMoved3"
        Me.TimesMoved3.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved3.TabIndex = 1655
        Me.TimesMoved3.Text = "0"
        Me.TimesMoved3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved3, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1241
        '
        Me.Label1241.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1241.AutoSize = True
        Me.Label1241.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1241.Location = New System.Drawing.Point(35, 28)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(48, 13)
        Me.Label1241.TabIndex = 1654
        Me.Label1241.Text = "Frame 2:"
        '
        'TimesMoved2
        '
        Me.TimesMoved2.AutoSize = True
        Me.TimesMoved2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved2.Location = New System.Drawing.Point(89, 29)
        Me.TimesMoved2.Name = "TimesMoved2"
        Me.TimesMoved2.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved2.TabIndex = 1653
        Me.TimesMoved2.Text = "0"
        Me.TimesMoved2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved2, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1240
        '
        Me.Label1240.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1240.AutoSize = True
        Me.Label1240.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1240.Location = New System.Drawing.Point(35, 10)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(48, 13)
        Me.Label1240.TabIndex = 1652
        Me.Label1240.Text = "Frame 1:"
        '
        'TimesMoved1
        '
        Me.TimesMoved1.AutoSize = True
        Me.TimesMoved1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved1.Location = New System.Drawing.Point(89, 11)
        Me.TimesMoved1.Name = "TimesMoved1"
        Me.TimesMoved1.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved1.TabIndex = 1651
        Me.TimesMoved1.Text = "0"
        Me.TimesMoved1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved1, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Black
        Me.TabPage27.Controls.Add(Me.Label1047)
        Me.TabPage27.Controls.Add(Me.Button13)
        Me.TabPage27.Controls.Add(Me.GroupBox18)
        Me.TabPage27.Controls.Add(Me.GroupBox17)
        Me.TabPage27.Controls.Add(Me.GroupBox16)
        Me.TabPage27.Controls.Add(Me.GroupBox15)
        Me.TabPage27.Controls.Add(Me.GroupBox14)
        Me.TabPage27.Controls.Add(Me.GroupBox13)
        Me.TabPage27.Controls.Add(Me.GroupBox12)
        Me.TabPage27.Controls.Add(Me.GroupBox11)
        Me.TabPage27.Controls.Add(Me.TabControl11)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(854, 571)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "External Pictures Lists Options"
        '
        'Label1047
        '
        Me.Label1047.AutoSize = True
        Me.Label1047.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label1047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1047.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1047.ForeColor = System.Drawing.Color.White
        Me.Label1047.Location = New System.Drawing.Point(272, 11)
        Me.Label1047.Name = "Label1047"
        Me.Label1047.Size = New System.Drawing.Size(297, 18)
        Me.Label1047.TabIndex = 1749
        Me.Label1047.Text = "POP OUT PICTURES PLAYLIST CENTER"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(0, 19)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(868, 1)
        Me.Button13.TabIndex = 1748
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.PictureListBox9)
        Me.GroupBox18.Controls.Add(Me.PicReduc9)
        Me.GroupBox18.Controls.Add(Me.PicBoxNormal9)
        Me.GroupBox18.Controls.Add(Me.PicChngeSel9)
        Me.GroupBox18.Controls.Add(Me.PicListTime9)
        Me.GroupBox18.Controls.Add(Me.PicListFont9)
        Me.GroupBox18.Controls.Add(Me.PicSelSubtr9)
        Me.GroupBox18.Controls.Add(Me.SavedPicList9)
        Me.GroupBox18.Controls.Add(Me.PicSeladd9)
        Me.GroupBox18.Controls.Add(Me.Label1004)
        Me.GroupBox18.Controls.Add(Me.PiclistboxLbQty9)
        Me.GroupBox18.Controls.Add(Me.PicSelSave9)
        Me.GroupBox18.Controls.Add(Me.Label1005)
        Me.GroupBox18.Controls.Add(Me.Label1006)
        Me.GroupBox18.Controls.Add(Me.savePiclist9)
        Me.GroupBox18.Controls.Add(Me.Label1007)
        Me.GroupBox18.Controls.Add(Me.Label1009)
        Me.GroupBox18.Controls.Add(Me.Label1010)
        Me.GroupBox18.Controls.Add(Me.Label1008)
        Me.GroupBox18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.White
        Me.GroupBox18.Location = New System.Drawing.Point(4, 35)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox18.TabIndex = 1666
        Me.GroupBox18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox18, "Picture Options  for Pop Out Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías pa" & _
                "ra el Cuadro Saltante 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureListBox9
        '
        Me.PictureListBox9.AllowDrop = True
        Me.PictureListBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox9.FormattingEnabled = True
        Me.PictureListBox9.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox9.Name = "PictureListBox9"
        Me.PictureListBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox9.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox9.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.PictureListBox9, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on" & _
                " Pop Out Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 1.")
        '
        'PicReduc9
        '
        Me.PicReduc9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc9.FlatAppearance.BorderSize = 0
        Me.PicReduc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc9.Image = My.Resources.Resources.arrow_left
        Me.PicReduc9.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc9.Name = "PicReduc9"
        Me.PicReduc9.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc9.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc9, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc9.UseVisualStyleBackColor = True
        '
        'PicBoxNormal9
        '
        Me.PicBoxNormal9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal9.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal9.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal9.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal9.Name = "PicBoxNormal9"
        Me.PicBoxNormal9.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal9.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal9, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal9.UseVisualStyleBackColor = True
        Me.PicBoxNormal9.Visible = False
        '
        'PicChngeSel9
        '
        Me.PicChngeSel9.AutoSize = True
        Me.PicChngeSel9.Enabled = False
        Me.PicChngeSel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel9.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel9.Name = "PicChngeSel9"
        Me.PicChngeSel9.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel9.TabIndex = 23
        Me.PicChngeSel9.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel9, "Seleccionar.")
        Me.PicChngeSel9.UseVisualStyleBackColor = True
        '
        'PicListTime9
        '
        Me.PicListTime9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime9.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime9.MaxLength = 4
        Me.PicListTime9.Name = "PicListTime9"
        Me.PicListTime9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicListTime9.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicListTime9.TabIndex = 89
        Me.PicListTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime9, "Sequencia del tiempo.")
        '
        'PicListFont9
        '
        Me.PicListFont9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont9.FlatAppearance.BorderSize = 0
        Me.PicListFont9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont9.Image = My.Resources.Resources.font
        Me.PicListFont9.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont9.Name = "PicListFont9"
        Me.PicListFont9.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont9.TabIndex = 77
        Me.ToolTip2.SetToolTip(Me.PicListFont9, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont9.UseVisualStyleBackColor = True
        '
        'PicSelSubtr9
        '
        Me.PicSelSubtr9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr9.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr9.Image = My.Resources.Resources.minus
        Me.PicSelSubtr9.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr9.Name = "PicSelSubtr9"
        Me.PicSelSubtr9.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr9.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr9, "Remover Selección.")
        Me.PicSelSubtr9.UseVisualStyleBackColor = True
        '
        'SavedPicList9
        '
        Me.SavedPicList9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList9.FlatAppearance.BorderSize = 0
        Me.SavedPicList9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList9.Image = My.Resources.Resources.application_add
        Me.SavedPicList9.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList9.Name = "SavedPicList9"
        Me.SavedPicList9.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList9.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList9, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList9.UseVisualStyleBackColor = True
        '
        'PicSeladd9
        '
        Me.PicSeladd9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd9.FlatAppearance.BorderSize = 0
        Me.PicSeladd9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd9.Image = My.Resources.Resources.add
        Me.PicSeladd9.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd9.Name = "PicSeladd9"
        Me.PicSeladd9.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd9.TabIndex = 47
        Me.ToolTip2.SetToolTip(Me.PicSeladd9, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on" & _
                " Pop Out Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 1.")
        Me.PicSeladd9.UseVisualStyleBackColor = True
        '
        'Label1004
        '
        Me.Label1004.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1004.AutoSize = True
        Me.Label1004.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1004.Location = New System.Drawing.Point(685, 22)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(48, 13)
        Me.Label1004.TabIndex = 1650
        Me.Label1004.Text = "Save List"
        '
        'PiclistboxLbQty9
        '
        Me.PiclistboxLbQty9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty9.AutoSize = True
        Me.PiclistboxLbQty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty9.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty9.Name = "PiclistboxLbQty9"
    End Sub

End Class
