Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'TextSvedSelect1
        '
        Me.ToolTip2.SetToolTip(Me.TextSvedSelect1, "Use Saved Selections" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usar Selecciones Guarda" & _
                "das")
        Me.TextSvedSelect1.UseVisualStyleBackColor = True
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.ForeColor = System.Drawing.Color.White
        Me.Label699.Location = New System.Drawing.Point(700, 11)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(81, 13)
        Me.Label699.TabIndex = 1658
        Me.Label699.Text = "Use Saved Texts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage57
        '
        Me.TabPage57.BackColor = System.Drawing.Color.Black
        Me.TabPage57.Controls.Add(Me.ExtTextScrollToPOuts)
        Me.TabPage57.Controls.Add(Me.CloseWebPagTexto2)
        Me.TabPage57.Controls.Add(Me.Label834)
        Me.TabPage57.Controls.Add(Me.TextScrollingChk1)
        Me.TabPage57.Controls.Add(Me.ScrollTimingInput1)
        Me.TabPage57.Controls.Add(Me.ScrollTInputAcross1)
        Me.TabPage57.Controls.Add(Me.Label833)
        Me.TabPage57.Location = New System.Drawing.Point(4, 22)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Size = New System.Drawing.Size(836, 51)
        Me.TabPage57.TabIndex = 1
        Me.TabPage57.Text = "Text Scrolling - Desplazamiento en Los Textos"
        '
        'ExtTextScrollToPOuts
        '
        Me.ExtTextScrollToPOuts.AutoSize = True
        Me.ExtTextScrollToPOuts.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtTextScrollToPOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtTextScrollToPOuts.Location = New System.Drawing.Point(515, 19)
        Me.ExtTextScrollToPOuts.Name = "ExtTextScrollToPOuts"
        Me.ExtTextScrollToPOuts.Size = New System.Drawing.Size(200, 17)
        Me.ExtTextScrollToPOuts.TabIndex = 1653
        Me.ExtTextScrollToPOuts.Text = "Extend Text Scrolling to Texts Pop Outs"
        Me.ToolTip1.SetToolTip(Me.ExtTextScrollToPOuts, "Extender Texto en Desplazamiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a los Textos Saltante" & _
                "s.")
        Me.ExtTextScrollToPOuts.UseVisualStyleBackColor = True
        '
        'CloseWebPagTexto2
        '
        Me.CloseWebPagTexto2.BackColor = System.Drawing.Color.Transparent
        Me.CloseWebPagTexto2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWebPagTexto2.Image = My.Resources.Resources.power_off
        Me.CloseWebPagTexto2.Location = New System.Drawing.Point(813, 17)
        Me.CloseWebPagTexto2.Name = "CloseWebPagTexto2"
        Me.CloseWebPagTexto2.Size = New System.Drawing.Size(16, 16)
        Me.CloseWebPagTexto2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWebPagTexto2.TabIndex = 1621
        Me.CloseWebPagTexto2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWebPagTexto2, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Cerrar el Menú.")
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.ForeColor = System.Drawing.Color.White
        Me.Label834.Location = New System.Drawing.Point(356, 13)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(123, 26)
        Me.Label834.TabIndex = 1620
        Me.Label834.Text = "Scroll Timing Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sincronización del Ancho"
        '
        'TextScrollingChk1
        '
        Me.TextScrollingChk1.AutoSize = True
        Me.TextScrollingChk1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextScrollingChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextScrollingChk1.ForeColor = System.Drawing.Color.White
        Me.TextScrollingChk1.Location = New System.Drawing.Point(10, 17)
        Me.TextScrollingChk1.Name = "TextScrollingChk1"
        Me.TextScrollingChk1.Size = New System.Drawing.Size(84, 17)
        Me.TextScrollingChk1.TabIndex = 1616
        Me.TextScrollingChk1.Text = "Text Scrolling"
        Me.ToolTip2.SetToolTip(Me.TextScrollingChk1, "Textos en Desplazamiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextScrollingChk1.UseVisualStyleBackColor = True
        '
        'ScrollTimingInput1
        '
        Me.ScrollTimingInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScrollTimingInput1.Location = New System.Drawing.Point(107, 15)
        Me.ScrollTimingInput1.MaxLength = 4
        Me.ScrollTimingInput1.Name = "ScrollTimingInput1"
        Me.ScrollTimingInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScrollTimingInput1.Size = New System.Drawing.Size(32, 21)
        Me.ScrollTimingInput1.TabIndex = 1617
        Me.ScrollTimingInput1.Text = "10"
        Me.ScrollTimingInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ScrollTInputAcross1
        '
        Me.ScrollTInputAcross1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScrollTInputAcross1.Location = New System.Drawing.Point(321, 15)
        Me.ScrollTInputAcross1.MaxLength = 4
        Me.ScrollTInputAcross1.Name = "ScrollTInputAcross1"
        Me.ScrollTInputAcross1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScrollTInputAcross1.Size = New System.Drawing.Size(32, 21)
        Me.ScrollTInputAcross1.TabIndex = 1619
        Me.ScrollTInputAcross1.Text = "10"
        Me.ScrollTInputAcross1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.ForeColor = System.Drawing.Color.White
        Me.Label833.Location = New System.Drawing.Point(141, 13)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(171, 26)
        Me.Label833.TabIndex = 1618
        Me.Label833.Text = "Scroll Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sincronización del Desplazamiento"
        '
        'TabPage58
        '
        Me.TabPage58.BackColor = System.Drawing.Color.Black
        Me.TabPage58.Controls.Add(Me.CloseWebPagTexto3)
        Me.TabPage58.Controls.Add(Me.Label1109)
        Me.TabPage58.Controls.Add(Me.Label1110)
        Me.TabPage58.Controls.Add(Me.Label1111)
        Me.TabPage58.Controls.Add(Me.Label1112)
        Me.TabPage58.Controls.Add(Me.Label1113)
        Me.TabPage58.Controls.Add(Me.Label1114)
        Me.TabPage58.Controls.Add(Me.Label1115)
        Me.TabPage58.Controls.Add(Me.Label1116)
        Me.TabPage58.Controls.Add(Me.TextSavedBox8)
        Me.TabPage58.Controls.Add(Me.TextSavedBox7)
        Me.TabPage58.Controls.Add(Me.TextSavedBox6)
        Me.TabPage58.Controls.Add(Me.TextSavedBox5)
        Me.TabPage58.Controls.Add(Me.TextSavedBox4)
        Me.TabPage58.Controls.Add(Me.TextSavedBox3)
        Me.TabPage58.Controls.Add(Me.TextSavedBox2)
        Me.TabPage58.Controls.Add(Me.TextSavedBox1)
        Me.TabPage58.Location = New System.Drawing.Point(4, 22)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Size = New System.Drawing.Size(836, 51)
        Me.TabPage58.TabIndex = 2
        Me.TabPage58.Text = "Saved Texts - Textos Guardados"
        '
        'CloseWebPagTexto3
        '
        Me.CloseWebPagTexto3.BackColor = System.Drawing.Color.Transparent
        Me.CloseWebPagTexto3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWebPagTexto3.Image = My.Resources.Resources.power_off
        Me.CloseWebPagTexto3.Location = New System.Drawing.Point(813, 17)
        Me.CloseWebPagTexto3.Name = "CloseWebPagTexto3"
        Me.CloseWebPagTexto3.Size = New System.Drawing.Size(16, 16)
        Me.CloseWebPagTexto3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWebPagTexto3.TabIndex = 1709
        Me.CloseWebPagTexto3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWebPagTexto3, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Cerrar el Menú." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1109
        '
        Me.Label1109.AutoSize = True
        Me.Label1109.ForeColor = System.Drawing.Color.White
        Me.Label1109.Location = New System.Drawing.Point(700, 18)
        Me.Label1109.Name = "Label1109"
        Me.Label1109.Size = New System.Drawing.Size(16, 13)
        Me.Label1109.TabIndex = 1704
        Me.Label1109.Text = "8:"
        '
        'Label1110
        '
        Me.Label1110.AutoSize = True
        Me.Label1110.ForeColor = System.Drawing.Color.White
        Me.Label1110.Location = New System.Drawing.Point(599, 18)
        Me.Label1110.Name = "Label1110"
        Me.Label1110.Size = New System.Drawing.Size(16, 13)
        Me.Label1110.TabIndex = 1706
        Me.Label1110.Text = "7:"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.ForeColor = System.Drawing.Color.White
        Me.Label1111.Location = New System.Drawing.Point(498, 18)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(16, 13)
        Me.Label1111.TabIndex = 1707
        Me.Label1111.Text = "6:"
        '
        'Label1112
        '
        Me.Label1112.AutoSize = True
        Me.Label1112.ForeColor = System.Drawing.Color.White
        Me.Label1112.Location = New System.Drawing.Point(396, 18)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(16, 13)
        Me.Label1112.TabIndex = 1708
        Me.Label1112.Text = "5:"
        '
        'Label1113
        '
        Me.Label1113.AutoSize = True
        Me.Label1113.ForeColor = System.Drawing.Color.White
        Me.Label1113.Location = New System.Drawing.Point(299, 18)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(16, 13)
        Me.Label1113.TabIndex = 1705
        Me.Label1113.Text = "4:"
        '
        'Label1114
        '
        Me.Label1114.AutoSize = True
        Me.Label1114.ForeColor = System.Drawing.Color.White
        Me.Label1114.Location = New System.Drawing.Point(201, 18)
        Me.Label1114.Name = "Label1114"
        Me.Label1114.Size = New System.Drawing.Size(16, 13)
        Me.Label1114.TabIndex = 1702
        Me.Label1114.Text = "3:"
        '
        'Label1115
        '
        Me.Label1115.AutoSize = True
        Me.Label1115.ForeColor = System.Drawing.Color.White
        Me.Label1115.Location = New System.Drawing.Point(104, 18)
        Me.Label1115.Name = "Label1115"
        Me.Label1115.Size = New System.Drawing.Size(16, 13)
        Me.Label1115.TabIndex = 1703
        Me.Label1115.Text = "2:"
        '
        'Label1116
        '
        Me.Label1116.AutoSize = True
        Me.Label1116.ForeColor = System.Drawing.Color.White
        Me.Label1116.Location = New System.Drawing.Point(5, 18)
        Me.Label1116.Name = "Label1116"
        Me.Label1116.Size = New System.Drawing.Size(16, 13)
        Me.Label1116.TabIndex = 1701
        Me.Label1116.Text = "1:"
        '
        'TextSavedBox8
        '
        Me.TextSavedBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox8.Location = New System.Drawing.Point(719, 15)
        Me.TextSavedBox8.Name = "TextSavedBox8"
        Me.TextSavedBox8.ReadOnly = True
        Me.TextSavedBox8.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox8.TabIndex = 76
        Me.ToolTip2.SetToolTip(Me.TextSavedBox8, "Saved For Text 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 8.")
        '
        'TextSavedBox7
        '
        Me.TextSavedBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox7.Location = New System.Drawing.Point(618, 15)
        Me.TextSavedBox7.Name = "TextSavedBox7"
        Me.TextSavedBox7.ReadOnly = True
        Me.TextSavedBox7.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox7.TabIndex = 75
        Me.ToolTip2.SetToolTip(Me.TextSavedBox7, "Saved For Text 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 7.")
        '
        'TextSavedBox6
        '
        Me.TextSavedBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox6.Location = New System.Drawing.Point(517, 15)
        Me.TextSavedBox6.Name = "TextSavedBox6"
        Me.TextSavedBox6.ReadOnly = True
        Me.TextSavedBox6.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox6.TabIndex = 74
        Me.ToolTip2.SetToolTip(Me.TextSavedBox6, "Saved For Text 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 6.")
        '
        'TextSavedBox5
        '
        Me.TextSavedBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox5.Location = New System.Drawing.Point(415, 15)
        Me.TextSavedBox5.Name = "TextSavedBox5"
        Me.TextSavedBox5.ReadOnly = True
        Me.TextSavedBox5.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox5.TabIndex = 73
        Me.ToolTip2.SetToolTip(Me.TextSavedBox5, "Saved For Text 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 5.")
        '
        'TextSavedBox4
        '
        Me.TextSavedBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox4.Location = New System.Drawing.Point(316, 15)
        Me.TextSavedBox4.Name = "TextSavedBox4"
        Me.TextSavedBox4.ReadOnly = True
        Me.TextSavedBox4.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox4.TabIndex = 72
        Me.ToolTip2.SetToolTip(Me.TextSavedBox4, "Saved For Text 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 4.")
        '
        'TextSavedBox3
        '
        Me.TextSavedBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox3.Location = New System.Drawing.Point(219, 15)
        Me.TextSavedBox3.Name = "TextSavedBox3"
        Me.TextSavedBox3.ReadOnly = True
        Me.TextSavedBox3.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox3.TabIndex = 71
        Me.ToolTip2.SetToolTip(Me.TextSavedBox3, "Saved For Text 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 3.")
        '
        'TextSavedBox2
        '
        Me.TextSavedBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox2.Location = New System.Drawing.Point(120, 15)
        Me.TextSavedBox2.Name = "TextSavedBox2"
        Me.TextSavedBox2.ReadOnly = True
        Me.TextSavedBox2.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox2.TabIndex = 70
        Me.ToolTip2.SetToolTip(Me.TextSavedBox2, "Saved For Text 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 2.")
        '
        'TextSavedBox1
        '
        Me.TextSavedBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSavedBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextSavedBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSavedBox1.Location = New System.Drawing.Point(23, 15)
        Me.TextSavedBox1.Name = "TextSavedBox1"
        Me.TextSavedBox1.ReadOnly = True
        Me.TextSavedBox1.Size = New System.Drawing.Size(75, 21)
        Me.TextSavedBox1.TabIndex = 69
        Me.ToolTip2.SetToolTip(Me.TextSavedBox1, "Saved For Text 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Guardada Para el Texto 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(0, 427)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(866, 1)
        Me.Button9.TabIndex = 1373
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ChordsDJList4
        '
        Me.ChordsDJList4.AccessibleDescription = ""
        Me.ChordsDJList4.AllowDrop = True
        Me.ChordsDJList4.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList4.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList4.FormattingEnabled = True
        Me.ChordsDJList4.ItemHeight = 19
        Me.ChordsDJList4.Location = New System.Drawing.Point(172, 298)
        Me.ChordsDJList4.Name = "ChordsDJList4"
        Me.ChordsDJList4.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList4.TabIndex = 1148
        Me.ToolTip1.SetToolTip(Me.ChordsDJList4, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 4.")
        Me.ChordsDJList4.Visible = False
        '
        'Timer13
        '
        Me.Timer13.Interval = 1000
        '
        'Timer14
        '
        Me.Timer14.Interval = 1000
        '
        'Timer15
        '
        Me.Timer15.Interval = 1000
        '
        'Timer16
        '
        Me.Timer16.Interval = 1000
        '
        'Timer17
        '
        Me.Timer17.Interval = 1000
        '
        'Timer18
        '
        Me.Timer18.Interval = 1000
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'Timer20
        '
        Me.Timer20.Interval = 1000
        '
        'Timer21
        '
        Me.Timer21.Interval = 1000
        '
        'Timer22
        '
        Me.Timer22.Interval = 1000
        '
        'Timer23
        '
        Me.Timer23.Interval = 1000
        '
        'Timer24
        '
        Me.Timer24.Interval = 1000
        '
        'Timer25
        '
        Me.Timer25.Interval = 1
        '
        'Timer26
        '
        Me.Timer26.Interval = 1
        '
        'Timer27
        '
        Me.Timer27.Interval = 1
        '
        'Timer28
        '
        Me.Timer28.Interval = 1
        '
        'Timer29
        '
        Me.Timer29.Interval = 1
        '
        'Timer30
        '
        Me.Timer30.Interval = 1
        '
        'Timer31
        '
        Me.Timer31.Interval = 1
        '
        'Timer32
        '
        Me.Timer32.Interval = 1
        '
        'Timer33
        '
        Me.Timer33.Interval = 1
        '
        'Timer34
        '
        Me.Timer34.Interval = 1
        '
        'Timer35
        '
        Me.Timer35.Interval = 1
        '
        'Timer36
        '
        Me.Timer36.Interval = 1
        '
        'ChordsDJList8
        '
        Me.ChordsDJList8.AccessibleDescription = ""
        Me.ChordsDJList8.AllowDrop = True
        Me.ChordsDJList8.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList8.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList8.FormattingEnabled = True
        Me.ChordsDJList8.ItemHeight = 19
        Me.ChordsDJList8.Location = New System.Drawing.Point(347, 136)
        Me.ChordsDJList8.Name = "ChordsDJList8"
        Me.ChordsDJList8.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList8.TabIndex = 1197
        Me.ToolTip1.SetToolTip(Me.ChordsDJList8, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 8.")
        Me.ChordsDJList8.Visible = False
        '
        'Timer37
        '
        Me.Timer37.Interval = 1
        '
        'Timer38
        '
        Me.Timer38.Interval = 1
        '
        'Timer39
        '
        Me.Timer39.Interval = 1
        '
        'Timer40
        '
        Me.Timer40.Interval = 1
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog1.Title = "Save List / Guardar Listado"
        '
        'OpenFileDialog7
        '
        Me.OpenFileDialog7.Title = "Pelnelia"
        '
        'OpenFileDialog9
        '
        Me.OpenFileDialog9.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog9.Multiselect = True
        Me.OpenFileDialog9.Title = "Open Play List"
        '
        'OpenFileDialog8
        '
        Me.OpenFileDialog8.Title = "Pelnelia"
        '
        'OpenFileDialog10
        '
        Me.OpenFileDialog10.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog10.Multiselect = True
        Me.OpenFileDialog10.Title = "Open Play List"
        '
        'OpenFileDialog11
        '
        Me.OpenFileDialog11.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog11.Multiselect = True
        Me.OpenFileDialog11.Title = "Open Play List"
        '
        'OpenFileDialog12
        '
        Me.OpenFileDialog12.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog12.Multiselect = True
        Me.OpenFileDialog12.Title = "Open Play List"
        '
        'OpenFileDialog13
        '
        Me.OpenFileDialog13.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog13.Multiselect = True
        Me.OpenFileDialog13.Title = "Open Play List"
        '
        'OpenFileDialog14
        '
        Me.OpenFileDialog14.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog14.Multiselect = True
        Me.OpenFileDialog14.Title = "Open Play List"
        '
        'OpenFileDialog15
        '
        Me.OpenFileDialog15.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog15.Multiselect = True
        Me.OpenFileDialog15.Title = "Open Play List"
        '
        'OpenFileDialog16
        '
        Me.OpenFileDialog16.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog16.Multiselect = True
        Me.OpenFileDialog16.Title = "Open Play List"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog2.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog3.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog4
        '
        Me.SaveFileDialog4.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog4.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog5
        '
        Me.SaveFileDialog5.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog5.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog6
        '
        Me.SaveFileDialog6.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog6.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog7
        '
        Me.SaveFileDialog7.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog7.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog8
        '
        Me.SaveFileDialog8.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog8.Title = "Save List / Guardar Listado"
        '
        'Timer41
        '
        Me.Timer41.Interval = 1
        '
        'Timer42
        '
        Me.Timer42.Interval = 1
        '
        'Timer43
        '
        Me.Timer43.Interval = 1
        '
        'Timer44
        '
        Me.Timer44.Interval = 1
        '
        'Timer45
        '
        Me.Timer45.Interval = 1
        '
        'Timer46
        '
        Me.Timer46.Interval = 1
        '
        'Timer47
        '
        Me.Timer47.Interval = 1
        '
        'Timer48
        '
        Me.Timer48.Interval = 1
        '
        'Timer49
        '
        Me.Timer49.Interval = 1
        '
        'Timer50
        '
        Me.Timer50.Interval = 1
        '
        'Timer51
        '
        Me.Timer51.Interval = 1
        '
        'Timer52
        '
        Me.Timer52.Interval = 1
        '
        'Timer53
        '
        Me.Timer53.Interval = 1
        '
        'Timer54
        '
        Me.Timer54.Interval = 1
        '
        'Timer55
        '
        Me.Timer55.Interval = 1
        '
        'Timer56
        '
        Me.Timer56.Interval = 1
        '
        'Timer57
        '
        Me.Timer57.Interval = 1
        '
        'Timer58
        '
        Me.Timer58.Interval = 1
        '
        'Timer59
        '
        Me.Timer59.Interval = 1
        '
        'Timer60
        '
        Me.Timer60.Interval = 1
        '
        'Timer61
        '
        Me.Timer61.Interval = 1
        '
        'Timer62
        '
        Me.Timer62.Interval = 1
        '
        'Timer63
        '
        Me.Timer63.Interval = 1
        '
        'Timer64
        '
        Me.Timer64.Interval = 1
        '
        'Timer65
        '
        Me.Timer65.Interval = 1
        '
        'Timer66
        '
        Me.Timer66.Interval = 1
        '
        'Timer67
        '
        Me.Timer67.Interval = 1
        '
        'Timer68
        '
        Me.Timer68.Interval = 1
        '
        'Timer69
        '
        Me.Timer69.Interval = 1
        '
        'Timer70
        '
        Me.Timer70.Interval = 1
        '
        'Timer71
        '
        Me.Timer71.Interval = 1
        '
        'Timer72
        '
        Me.Timer72.Interval = 1
        '
        'Timer73
        '
        Me.Timer73.Interval = 1
        '
        'Timer74
        '
        Me.Timer74.Interval = 1
        '
        'Timer75
        '
        Me.Timer75.Interval = 1
        '
        'Timer76
        '
        Me.Timer76.Interval = 1
        '
        'Timer77
        '
        Me.Timer77.Interval = 1
        '
        'Timer78
        '
        Me.Timer78.Interval = 1
        '
        'Timer79
        '
        Me.Timer79.Interval = 1
        '
        'Timer80
        '
        Me.Timer80.Interval = 1
        '
        'Timer81
        '
        Me.Timer81.Interval = 1
        '
        'Timer82
        '
        Me.Timer82.Interval = 1
        '
        'Timer83
        '
        Me.Timer83.Interval = 1
        '
        'Timer84
        '
        Me.Timer84.Interval = 1
        '
        'Timer85
        '
        Me.Timer85.Interval = 1
        '
        'Timer86
        '
        Me.Timer86.Interval = 1
        '
        'Timer87
        '
        Me.Timer87.Interval = 1
        '
        'Timer88
        '
        Me.Timer88.Interval = 1
        '
        'Timer89
        '
        Me.Timer89.Interval = 1
        '
        'Timer90
        '
        Me.Timer90.Interval = 1
        '
        'Timer91
        '
        Me.Timer91.Interval = 1
        '
        'Timer92
        '
        Me.Timer92.Interval = 1
        '
        'Timer93
        '
        Me.Timer93.Interval = 1
        '
        'Timer94
        '
        Me.Timer94.Interval = 1
        '
        'Timer95
        '
        Me.Timer95.Interval = 1
        '
        'Timer96
        '
        Me.Timer96.Interval = 1
        '
        'Timer97
        '
        Me.Timer97.Interval = 1000
        '
        'Timer98
        '
        Me.Timer98.Interval = 1000
        '
        'Timer99
        '
        Me.Timer99.Interval = 1000
        '
        'Timer100
        '
        Me.Timer100.Interval = 1000
        '
        'Timer101
        '
        Me.Timer101.Interval = 1000
        '
        'Timer102
        '
        Me.Timer102.Interval = 1000
        '
        'Timer103
        '
        Me.Timer103.Interval = 1000
        '
        'Timer104
        '
        Me.Timer104.Interval = 1000
        '
        'Timer105
        '
        Me.Timer105.Interval = 1000
        '
        'Timer106
        '
        Me.Timer106.Interval = 1000
        '
        'Timer107
        '
        Me.Timer107.Interval = 1000
        '
        'Reminder1
        '
        Me.Reminder1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Reminder1.Controls.Add(Me.remindmethis1)
        Me.Reminder1.Controls.Add(Me.reminderclosebtn)
        Me.Reminder1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reminder1.ForeColor = System.Drawing.Color.White
        Me.Reminder1.Location = New System.Drawing.Point(206, 443)
        Me.Reminder1.Name = "Reminder1"
        Me.Reminder1.Size = New System.Drawing.Size(467, 100)
        Me.Reminder1.TabIndex = 1439
        Me.Reminder1.TabStop = False
        Me.Reminder1.Text = "Remind Me Message - Mensaje a Recordar"
        Me.Reminder1.Visible = False
        '
        'remindmethis1
        '
        Me.remindmethis1.Location = New System.Drawing.Point(9, 23)
        Me.remindmethis1.Name = "remindmethis1"
        Me.remindmethis1.Size = New System.Drawing.Size(450, 61)
        Me.remindmethis1.TabIndex = 1437
        Me.remindmethis1.Text = ""
        '
        'reminderclosebtn
        '
        Me.reminderclosebtn.BackColor = System.Drawing.Color.Firebrick
        Me.reminderclosebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.reminderclosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reminderclosebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.reminderclosebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.reminderclosebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.reminderclosebtn.Location = New System.Drawing.Point(9, 89)
        Me.reminderclosebtn.Name = "reminderclosebtn"
        Me.reminderclosebtn.Size = New System.Drawing.Size(450, 4)
        Me.reminderclosebtn.TabIndex = 1437
        Me.reminderclosebtn.Text = "Button150"
        Me.reminderclosebtn.UseVisualStyleBackColor = False
        '
        'nowplayingLb
        '
        Me.nowplayingLb.AutoSize = True
        Me.nowplayingLb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.nowplayingLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nowplayingLb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nowplayingLb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nowplayingLb.ForeColor = System.Drawing.Color.SaddleBrown
        Me.nowplayingLb.Location = New System.Drawing.Point(30, 612)
        Me.nowplayingLb.Name = "nowplayingLb"
        Me.nowplayingLb.Size = New System.Drawing.Size(147, 15)
        Me.nowplayingLb.TabIndex = 1442
        Me.nowplayingLb.Text = "Now Playing - Sonando ahora:"
        Me.nowplayingLb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nowplayingLb.Visible = False
        '
        'sonandolb
        '
        Me.sonandolb.AutoSize = True
        Me.sonandolb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sonandolb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sonandolb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sonandolb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sonandolb.ForeColor = System.Drawing.Color.SaddleBrown
        Me.sonandolb.Location = New System.Drawing.Point(683, 612)
        Me.sonandolb.Name = "sonandolb"
        Me.sonandolb.Size = New System.Drawing.Size(12, 15)
        Me.sonandolb.TabIndex = 1444
        Me.sonandolb.Text = "-"
        Me.sonandolb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sonandolb.Visible = False
        '
        'indexingNum1
        '
        Me.indexingNum1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.indexingNum1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.indexingNum1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indexingNum1.Location = New System.Drawing.Point(808, 610)
        Me.indexingNum1.Name = "indexingNum1"
        Me.indexingNum1.Size = New System.Drawing.Size(28, 18)
        Me.indexingNum1.TabIndex = 1445
        Me.indexingNum1.Visible = False
        '
        'TrackNumlb
        '
        Me.TrackNumlb.AutoSize = True
        Me.TrackNumlb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackNumlb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TrackNumlb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TrackNumlb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackNumlb.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TrackNumlb.Location = New System.Drawing.Point(702, 612)
        Me.TrackNumlb.Name = "TrackNumlb"
        Me.TrackNumlb.Size = New System.Drawing.Size(101, 15)
        Me.TrackNumlb.TabIndex = 1453
        Me.TrackNumlb.Text = "Track No. - Posición:"
        Me.TrackNumlb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TrackNumlb.Visible = False
        '
        'SaveFileDialog9
        '
        Me.SaveFileDialog9.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog9.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog10
        '
        Me.SaveFileDialog10.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog10.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog11
        '
        Me.SaveFileDialog11.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog11.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog12
        '
        Me.SaveFileDialog12.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog12.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog13
        '
        Me.SaveFileDialog13.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog13.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog14
        '
        Me.SaveFileDialog14.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog14.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog15
        '
        Me.SaveFileDialog15.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog15.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog16
        '
        Me.SaveFileDialog16.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog16.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog17
        '
        Me.SaveFileDialog17.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog17.Title = "Save List / Guardar Listado"
        '
        'OpenFileDialog17
        '
        Me.OpenFileDialog17.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog17.Multiselect = True
        Me.OpenFileDialog17.Title = "Open Play List"
        '
        'OpenFileDialog18
        '
        Me.OpenFileDialog18.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog18.Multiselect = True
        Me.OpenFileDialog18.Title = "Open Play List"
        '
        'OpenFileDialog19
        '
        Me.OpenFileDialog19.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog19.Multiselect = True
        Me.OpenFileDialog19.Title = "Open Play List"
        '
        'OpenFileDialog20
        '
        Me.OpenFileDialog20.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog20.Multiselect = True
        Me.OpenFileDialog20.Title = "Open Play List"
        '
        'OpenFileDialog21
        '
        Me.OpenFileDialog21.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog21.Multiselect = True
        Me.OpenFileDialog21.Title = "Open Play List"
        '
        'OpenFileDialog22
        '
        Me.OpenFileDialog22.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog22.Multiselect = True
        Me.OpenFileDialog22.Title = "Open Play List"
        '
        'OpenFileDialog23
        '
        Me.OpenFileDialog23.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog23.Multiselect = True
        Me.OpenFileDialog23.Title = "Open Play List"
        '
        'OpenFileDialog24
        '
        Me.OpenFileDialog24.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog24.Multiselect = True
        Me.OpenFileDialog24.Title = "Open Play List"
        '
        'OpenFileDialog25
        '
        Me.OpenFileDialog25.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog25.Multiselect = True
        Me.OpenFileDialog25.Title = "Open Play List"
        '
        'OpenFileDialog26
        '
        Me.OpenFileDialog26.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog26.Multiselect = True
        Me.OpenFileDialog26.Title = "Open Play List"
        '
        'OpenFileDialog27
        '
        Me.OpenFileDialog27.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog27.Multiselect = True
        Me.OpenFileDialog27.Title = "Open Play List"
        '
        'SaveFileDialog18
        '
        Me.SaveFileDialog18.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog18.Title = "Save List / Guardar Listado"
        '
        'Timer108
        '
        Me.Timer108.Interval = 1000
        '
        'ActResetMsg
        '
        Me.ActResetMsg.BackColor = System.Drawing.Color.DimGray
        Me.ActResetMsg.Controls.Add(Me.ActRestMsgClose)
        Me.ActResetMsg.Controls.Add(Me.Label400)
        Me.ActResetMsg.Controls.Add(Me.Label424)
        Me.ActResetMsg.Controls.Add(Me.Label425)
        Me.ActResetMsg.Controls.Add(Me.Label426)
        Me.ActResetMsg.Controls.Add(Me.Label428)
        Me.ActResetMsg.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActResetMsg.ForeColor = System.Drawing.Color.White
        Me.ActResetMsg.Location = New System.Drawing.Point(34, 27)
        Me.ActResetMsg.Name = "ActResetMsg"
        Me.ActResetMsg.Size = New System.Drawing.Size(189, 32)
        Me.ActResetMsg.TabIndex = 1575
        Me.ActResetMsg.TabStop = False
        Me.ActResetMsg.Text = "  Activators Reset"
        Me.ActResetMsg.Visible = False
        '
        'ActRestMsgClose
        '
        Me.ActRestMsgClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActRestMsgClose.Image = My.Resources.Resources.power_off
        Me.ActRestMsgClose.Location = New System.Drawing.Point(173, 14)
        Me.ActRestMsgClose.Name = "ActRestMsgClose"
        Me.ActRestMsgClose.Size = New System.Drawing.Size(10, 10)
        Me.ActRestMsgClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ActRestMsgClose.TabIndex = 1533
        Me.ActRestMsgClose.TabStop = False
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(263, 50)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(34, 11)
        Me.Label400.TabIndex = 322
        Me.Label400.Text = "magnify"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(263, 36)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(34, 11)
        Me.Label424.TabIndex = 321
        Me.Label424.Text = "taskmgr"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(263, 22)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(32, 11)
        Me.Label425.TabIndex = 320
        Me.Label425.Text = "control"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(14, 2)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(0, 11)
        Me.Label426.TabIndex = 307
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(10, 12)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(154, 11)
        Me.Label428.TabIndex = 302
        Me.Label428.Text = "Reset Activators / Resetear Activadores"
        '
        'Timer109
        '
        Me.Timer109.Interval = 1000
        '
        'Timer110
        '
        Me.Timer110.Interval = 1000
        '
        'Timer111
        '
        Me.Timer111.Interval = 1000
        '
        'Timer112
        '
        Me.Timer112.Interval = 1000
        '
        'Timer113
        '
        Me.Timer113.Interval = 1000
        '
        'Timer114
        '
        Me.Timer114.Interval = 1000
        '
        'Timer115
        '
        Me.Timer115.Interval = 1000
        '
        'Timer116
        '
        Me.Timer116.Interval = 1000
        '
        'Timer117
        '
        Me.Timer117.Interval = 1000
        '
        'Timer118
        '
        Me.Timer118.Interval = 1000
        '
        'Timer119
        '
        Me.Timer119.Interval = 1000
        '
        'Timer120
        '
        Me.Timer120.Interval = 1000
        '
        'Timer121
        '
        Me.Timer121.Interval = 1000
        '
        'Timer122
        '
        Me.Timer122.Interval = 1000
        '
        'Timer123
        '
        Me.Timer123.Interval = 1000
        '
        'Timer124
        '
        Me.Timer124.Interval = 1000
        '
        'Timer125
        '
        Me.Timer125.Interval = 1000
        '
        'Timer126
        '
        Me.Timer126.Interval = 1000
        '
        'Timer127
        '
        Me.Timer127.Interval = 1000
        '
        'Timer128
        '
        Me.Timer128.Interval = 1000
        '
        'Timer129
        '
        Me.Timer129.Interval = 1000
        '
        'Timer130
        '
        Me.Timer130.Interval = 1000
        '
        'Timer131
        '
        Me.Timer131.Interval = 1000
        '
        'Timer132
        '
        Me.Timer132.Interval = 1000
        '
        'Timer133
        '
        Me.Timer133.Interval = 1000
        '
        'Timer134
        '
        Me.Timer134.Interval = 1000
        '
        'Timer135
        '
        Me.Timer135.Interval = 1000
        '
        'Timer136
        '
        Me.Timer136.Interval = 1000
        '
        'Timer137
        '
        Me.Timer137.Interval = 1000
        '
        'Timer138
        '
        Me.Timer138.Interval = 1000
        '
        'Timer139
        '
        Me.Timer139.Interval = 1000
        '
        'Timer140
        '
        Me.Timer140.Interval = 1000
        '
        'Timer141
        '
        Me.Timer141.Interval = 1000
        '
        'GlobalfunctionsPanel
        '
        Me.GlobalfunctionsPanel.BackColor = System.Drawing.Color.Black
        Me.GlobalfunctionsPanel.BackgroundImage = My.Resources.Resources.sil003408
        Me.GlobalfunctionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GlobalfunctionsPanel.Controls.Add(Me.TextActionsPanel)
        Me.GlobalfunctionsPanel.Controls.Add(Me.GlobConFClose)
        Me.GlobalfunctionsPanel.Controls.Add(Me.JunkPanel)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeAdd8)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeRepeat7)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeRaiseV6)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeLowerV5)
        Me.GlobalfunctionsPanel.Controls.Add(Me.TabControl7)
        Me.GlobalfunctionsPanel.Controls.Add(Me.TabControl3)
        Me.GlobalfunctionsPanel.Controls.Add(Me.GlobalFClosebtn)
        Me.GlobalfunctionsPanel.Controls.Add(Me.Button34)
        Me.GlobalfunctionsPanel.Controls.Add(Me.Button124)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodePlay1)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeNext3)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodeStop2)
        Me.GlobalfunctionsPanel.Controls.Add(Me.TabControl4)
        Me.GlobalfunctionsPanel.Controls.Add(Me.CodePrev4)
        Me.GlobalfunctionsPanel.Controls.Add(Me.GfUp)
        Me.GlobalfunctionsPanel.Controls.Add(Me.UpForLoctns)
        Me.GlobalfunctionsPanel.Controls.Add(Me.TimmingTimelb)
        Me.GlobalfunctionsPanel.Controls.Add(Me.GlobalFGroup)
        Me.GlobalfunctionsPanel.Controls.Add(Me.TableLayoutPanel13)
        Me.GlobalfunctionsPanel.Controls.Add(Me.GFDown)
        Me.GlobalfunctionsPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GlobalfunctionsPanel.Location = New System.Drawing.Point(0, 25)
        Me.GlobalfunctionsPanel.Name = "GlobalfunctionsPanel"
        Me.GlobalfunctionsPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GlobalfunctionsPanel.Size = New System.Drawing.Size(868, 605)
        Me.GlobalfunctionsPanel.TabIndex = 1196
        Me.ToolTip2.SetToolTip(Me.GlobalfunctionsPanel, "Main Configurations Command Center." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Centro" &
                " de Mando de Configuraciones Generales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GlobalfunctionsPanel.Visible = False
        '
        'TextActionsPanel
        '
        Me.TextActionsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextActionsPanel.BackgroundImage = My.Resources.Resources.Ph7
        Me.TextActionsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TextActionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextActionsPanel.Controls.Add(Me.Button18)
        Me.TextActionsPanel.Controls.Add(Me.Button7)
        Me.TextActionsPanel.Controls.Add(Me.Button1)
        Me.TextActionsPanel.Controls.Add(Me.TableLayoutPanel14)
        Me.TextActionsPanel.Controls.Add(Me.Label668)
        Me.TextActionsPanel.Controls.Add(Me.TableLayoutPanel22)
        Me.TextActionsPanel.Controls.Add(Me.TableLayoutPanel21)
        Me.TextActionsPanel.Controls.Add(Me.ActionsPanelClose)
        Me.TextActionsPanel.Controls.Add(Me.TableLayoutPanel16)
        Me.TextActionsPanel.Location = New System.Drawing.Point(0, 0)
        Me.TextActionsPanel.Name = "TextActionsPanel"
        Me.TextActionsPanel.Size = New System.Drawing.Size(0, 605)
        Me.TextActionsPanel.TabIndex = 1908
        Me.ToolTip2.SetToolTip(Me.TextActionsPanel, "Texts Programming Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panel de Programación de Textos.")
        Me.TextActionsPanel.Visible = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Red
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(291, 346)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(10, 1)
        Me.Button18.TabIndex = 1919
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ForeColor = System.Drawing.Color.DimGray
        Me.Button7.Location = New System.Drawing.Point(130, 179)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 1)
        Me.Button7.TabIndex = 1918
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(132, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1, 40)
        Me.Button1.TabIndex = 1917
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel14.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label24, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label135, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label590, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label616, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label617, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label618, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label619, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label620, 0, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label621, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label622, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label625, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label630, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label631, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label638, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label644, 1, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label645, 1, 8)
        Me.TableLayoutPanel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel14.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(298, 271)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 9
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(241, 275)
        Me.TableLayoutPanel14.TabIndex = 1916
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(137, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 1914
        Me.Label10.Text = "Code Number"
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(4, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 13)
        Me.Label23.TabIndex = 1914
        Me.Label23.Text = "Action Descriptions"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(4, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 13)
        Me.Label24.TabIndex = 1874
        Me.Label24.Text = "Now Playing"
        Me.ToolTip2.SetToolTip(Me.Label24, "Sonando Ahora.")
        '
        'Label135
        '
        Me.Label135.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(4, 69)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(57, 13)
        Me.Label135.TabIndex = 1874
        Me.Label135.Text = "Song Index"
        Me.ToolTip2.SetToolTip(Me.Label135, " Indice de Selección.")
        '
        'Label590
        '
        Me.Label590.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label590.AutoSize = True
        Me.Label590.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.ForeColor = System.Drawing.Color.White
        Me.Label590.Location = New System.Drawing.Point(4, 98)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(50, 13)
        Me.Label590.TabIndex = 1876
        Me.Label590.Text = "Time Left"
        Me.ToolTip2.SetToolTip(Me.Label590, "Tiempo Restante.")
        '
        'Label616
        '
        Me.Label616.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label616.AutoSize = True
        Me.Label616.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.ForeColor = System.Drawing.Color.White
        Me.Label616.Location = New System.Drawing.Point(4, 129)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(74, 13)
        Me.Label616.TabIndex = 1877
        Me.Label616.Text = "Fade Out Time"
        Me.ToolTip2.SetToolTip(Me.Label616, "Tiempo de Salida.")
        '
        'Label617
        '
        Me.Label617.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label617.AutoSize = True
        Me.Label617.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.ForeColor = System.Drawing.Color.White
        Me.Label617.Location = New System.Drawing.Point(4, 161)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(68, 13)
        Me.Label617.TabIndex = 1878
        Me.Label617.Text = "Current Time"
        Me.ToolTip2.SetToolTip(Me.Label617, "Hora Corriente.")
        '
        'Label618
        '
        Me.Label618.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label618.AutoSize = True
        Me.Label618.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.ForeColor = System.Drawing.Color.White
        Me.Label618.Location = New System.Drawing.Point(4, 192)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(68, 13)
        Me.Label618.TabIndex = 1879
        Me.Label618.Text = "Current Date"
        Me.ToolTip2.SetToolTip(Me.Label618, "Fecha de Hoy.")
        '
        'Label619
        '
        Me.Label619.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label619.AutoSize = True
        Me.Label619.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.ForeColor = System.Drawing.Color.White
        Me.Label619.Location = New System.Drawing.Point(4, 222)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(55, 13)
        Me.Label619.TabIndex = 1880
        Me.Label619.Text = "Selections"
        Me.ToolTip2.SetToolTip(Me.Label619, "selecciones.")
        '
        'Label620
        '
        Me.Label620.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label620.AutoSize = True
        Me.Label620.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.ForeColor = System.Drawing.Color.White
        Me.Label620.Location = New System.Drawing.Point(4, 252)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(52, 13)
        Me.Label620.TabIndex = 1881
        Me.Label620.Text = "Main Text"
    End Sub

End Class
