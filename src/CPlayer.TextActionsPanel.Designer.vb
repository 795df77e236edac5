Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.Label620, "Texto Principal.")
        '
        'Label621
        '
        Me.Label621.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label621.AutoSize = True
        Me.Label621.BackColor = System.Drawing.Color.Transparent
        Me.Label621.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label621.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label621.Location = New System.Drawing.Point(165, 40)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(14, 15)
        Me.Label621.TabIndex = 1881
        Me.Label621.Text = "9"
        '
        'Label622
        '
        Me.Label622.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label622.AutoSize = True
        Me.Label622.BackColor = System.Drawing.Color.Transparent
        Me.Label622.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label622.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label622.Location = New System.Drawing.Point(162, 68)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(21, 15)
        Me.Label622.TabIndex = 1882
        Me.Label622.Text = "10"
        '
        'Label625
        '
        Me.Label625.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label625.AutoSize = True
        Me.Label625.BackColor = System.Drawing.Color.Transparent
        Me.Label625.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label625.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label625.Location = New System.Drawing.Point(162, 97)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(21, 15)
        Me.Label625.TabIndex = 1884
        Me.Label625.Text = "11"
        '
        'Label630
        '
        Me.Label630.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label630.AutoSize = True
        Me.Label630.BackColor = System.Drawing.Color.Transparent
        Me.Label630.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label630.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label630.Location = New System.Drawing.Point(162, 128)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(21, 15)
        Me.Label630.TabIndex = 1885
        Me.Label630.Text = "12"
        '
        'Label631
        '
        Me.Label631.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label631.AutoSize = True
        Me.Label631.BackColor = System.Drawing.Color.Transparent
        Me.Label631.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label631.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label631.Location = New System.Drawing.Point(162, 160)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(21, 15)
        Me.Label631.TabIndex = 1907
        Me.Label631.Text = "13"
        '
        'Label638
        '
        Me.Label638.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label638.AutoSize = True
        Me.Label638.BackColor = System.Drawing.Color.Transparent
        Me.Label638.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label638.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label638.Location = New System.Drawing.Point(162, 191)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(21, 15)
        Me.Label638.TabIndex = 1908
        Me.Label638.Text = "14"
        '
        'Label644
        '
        Me.Label644.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label644.AutoSize = True
        Me.Label644.BackColor = System.Drawing.Color.Transparent
        Me.Label644.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label644.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label644.Location = New System.Drawing.Point(162, 221)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(21, 15)
        Me.Label644.TabIndex = 1909
        Me.Label644.Text = "15"
        '
        'Label645
        '
        Me.Label645.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label645.AutoSize = True
        Me.Label645.BackColor = System.Drawing.Color.Transparent
        Me.Label645.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label645.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label645.Location = New System.Drawing.Point(162, 251)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(21, 15)
        Me.Label645.TabIndex = 1910
        Me.Label645.Text = "16"
        '
        'Label668
        '
        Me.Label668.AutoSize = True
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label668.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.ForeColor = System.Drawing.Color.Black
        Me.Label668.Location = New System.Drawing.Point(23, 11)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(171, 20)
        Me.Label668.TabIndex = 1915
        Me.Label668.Text = "Text Programming Actions"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel22.ColumnCount = 11
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.87714!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.05989!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.2607!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.003891!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.420233!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.614786!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.614786!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.420233!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.420233!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.225681!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.420233!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Label647, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.TAPlayerOptInput1, 1, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label649, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Programming, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg1, 3, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label921, 2, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg2, 4, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg3, 5, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg4, 6, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg5, 7, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg6, 8, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg7, 9, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureProg8, 10, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label671, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage1, 3, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage2, 4, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage3, 5, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage4, 6, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage5, 7, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage6, 8, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage8, 10, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.PictureCollage7, 9, 0)
        Me.TableLayoutPanel22.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(24, 41)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.19277!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.80723!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(515, 102)
        Me.TableLayoutPanel22.TabIndex = 1914
        '
        'Label647
        '
        Me.Label647.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label647.AutoSize = True
        Me.Label647.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.ForeColor = System.Drawing.Color.White
        Me.Label647.Location = New System.Drawing.Point(8, 18)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(45, 13)
        Me.Label647.TabIndex = 1873
        Me.Label647.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAPlayerOptInput1
        '
        Me.TAPlayerOptInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAPlayerOptInput1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TAPlayerOptInput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAPlayerOptInput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAPlayerOptInput1.ForeColor = System.Drawing.Color.Black
        Me.TAPlayerOptInput1.Location = New System.Drawing.Point(87, 66)
        Me.TAPlayerOptInput1.Name = "TAPlayerOptInput1"
        Me.TAPlayerOptInput1.ReadOnly = True
        Me.TAPlayerOptInput1.Size = New System.Drawing.Size(33, 18)
        Me.TAPlayerOptInput1.TabIndex = 1871
        Me.TAPlayerOptInput1.Text = "1"
        Me.TAPlayerOptInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAPlayerOptInput1, "Only Applies to Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solo Aplica al Reproductor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label649
        '
        Me.Label649.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label649.AutoSize = True
        Me.Label649.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label649.ForeColor = System.Drawing.Color.White
        Me.Label649.Location = New System.Drawing.Point(85, 18)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(37, 13)
        Me.Label649.TabIndex = 1875
        Me.Label649.Text = "Player"
        '
        'Programming
        '
        Me.Programming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Programming.AutoSize = True
        Me.Programming.BackColor = System.Drawing.Color.Black
        Me.Programming.FlatAppearance.BorderSize = 0
        Me.Programming.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Programming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Programming.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Programming.ForeColor = System.Drawing.Color.White
        Me.Programming.Location = New System.Drawing.Point(24, 69)
        Me.Programming.Name = "Programming"
        Me.Programming.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Programming.Size = New System.Drawing.Size(12, 11)
        Me.Programming.TabIndex = 1863
        Me.ToolTip2.SetToolTip(Me.Programming, "Activar Programación.")
        Me.Programming.UseVisualStyleBackColor = False
        '
        'PictureProg1
        '
        Me.PictureProg1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg1.AutoSize = True
        Me.PictureProg1.FlatAppearance.BorderSize = 0
        Me.PictureProg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg1.ForeColor = System.Drawing.Color.White
        Me.PictureProg1.Location = New System.Drawing.Point(247, 66)
        Me.PictureProg1.Name = "PictureProg1"
        Me.PictureProg1.Size = New System.Drawing.Size(29, 17)
        Me.PictureProg1.TabIndex = 1903
        Me.PictureProg1.Text = "1"
        Me.ToolTip2.SetToolTip(Me.PictureProg1, "Select Picture 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 1.")
        Me.PictureProg1.UseVisualStyleBackColor = True
        '
        'Label921
        '
        Me.Label921.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label921.AutoSize = True
        Me.Label921.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label921.ForeColor = System.Drawing.Color.White
        Me.Label921.Location = New System.Drawing.Point(158, 68)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(73, 13)
        Me.Label921.TabIndex = 1904
        Me.Label921.Text = "Front Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureProg2
        '
        Me.PictureProg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg2.AutoSize = True
        Me.PictureProg2.FlatAppearance.BorderSize = 0
        Me.PictureProg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg2.ForeColor = System.Drawing.Color.White
        Me.PictureProg2.Location = New System.Drawing.Point(283, 66)
        Me.PictureProg2.Name = "PictureProg2"
        Me.PictureProg2.Size = New System.Drawing.Size(26, 17)
        Me.PictureProg2.TabIndex = 1905
        Me.PictureProg2.Text = "2"
        Me.ToolTip2.SetToolTip(Me.PictureProg2, "Select Picture 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 2.")
        Me.PictureProg2.UseVisualStyleBackColor = True
        '
        'PictureProg3
        '
        Me.PictureProg3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg3.AutoSize = True
        Me.PictureProg3.FlatAppearance.BorderSize = 0
        Me.PictureProg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg3.ForeColor = System.Drawing.Color.White
        Me.PictureProg3.Location = New System.Drawing.Point(316, 66)
        Me.PictureProg3.Name = "PictureProg3"
        Me.PictureProg3.Size = New System.Drawing.Size(27, 17)
        Me.PictureProg3.TabIndex = 1906
        Me.PictureProg3.Text = "3"
        Me.ToolTip2.SetToolTip(Me.PictureProg3, "Select Picture 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 3.")
        Me.PictureProg3.UseVisualStyleBackColor = True
        '
        'PictureProg4
        '
        Me.PictureProg4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg4.AutoSize = True
        Me.PictureProg4.FlatAppearance.BorderSize = 0
        Me.PictureProg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg4.ForeColor = System.Drawing.Color.White
        Me.PictureProg4.Location = New System.Drawing.Point(350, 66)
        Me.PictureProg4.Name = "PictureProg4"
        Me.PictureProg4.Size = New System.Drawing.Size(27, 17)
        Me.PictureProg4.TabIndex = 1907
        Me.PictureProg4.Text = "4"
        Me.ToolTip2.SetToolTip(Me.PictureProg4, "Select Picture 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 4.")
        Me.PictureProg4.UseVisualStyleBackColor = True
        '
        'PictureProg5
        '
        Me.PictureProg5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg5.AutoSize = True
        Me.PictureProg5.FlatAppearance.BorderSize = 0
        Me.PictureProg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg5.ForeColor = System.Drawing.Color.White
        Me.PictureProg5.Location = New System.Drawing.Point(384, 66)
        Me.PictureProg5.Name = "PictureProg5"
        Me.PictureProg5.Size = New System.Drawing.Size(26, 17)
        Me.PictureProg5.TabIndex = 1908
        Me.PictureProg5.Text = "5"
        Me.ToolTip2.SetToolTip(Me.PictureProg5, "Select Picture 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 5.")
        Me.PictureProg5.UseVisualStyleBackColor = True
        '
        'PictureProg6
        '
        Me.PictureProg6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg6.AutoSize = True
        Me.PictureProg6.FlatAppearance.BorderSize = 0
        Me.PictureProg6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg6.ForeColor = System.Drawing.Color.White
        Me.PictureProg6.Location = New System.Drawing.Point(417, 66)
        Me.PictureProg6.Name = "PictureProg6"
        Me.PictureProg6.Size = New System.Drawing.Size(26, 17)
        Me.PictureProg6.TabIndex = 1909
        Me.PictureProg6.Text = "6"
        Me.ToolTip2.SetToolTip(Me.PictureProg6, "Select Picture 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 6.")
        Me.PictureProg6.UseVisualStyleBackColor = True
        '
        'PictureProg7
        '
        Me.PictureProg7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg7.AutoSize = True
        Me.PictureProg7.FlatAppearance.BorderSize = 0
        Me.PictureProg7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg7.ForeColor = System.Drawing.Color.White
        Me.PictureProg7.Location = New System.Drawing.Point(450, 66)
        Me.PictureProg7.Name = "PictureProg7"
        Me.PictureProg7.Size = New System.Drawing.Size(25, 17)
        Me.PictureProg7.TabIndex = 1910
        Me.PictureProg7.Text = "7"
        Me.ToolTip2.SetToolTip(Me.PictureProg7, "Select Picture 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 7.")
        Me.PictureProg7.UseVisualStyleBackColor = True
        '
        'PictureProg8
        '
        Me.PictureProg8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureProg8.AutoSize = True
        Me.PictureProg8.FlatAppearance.BorderSize = 0
        Me.PictureProg8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureProg8.ForeColor = System.Drawing.Color.White
        Me.PictureProg8.Location = New System.Drawing.Point(482, 66)
        Me.PictureProg8.Name = "PictureProg8"
        Me.PictureProg8.Size = New System.Drawing.Size(29, 17)
        Me.PictureProg8.TabIndex = 1911
        Me.PictureProg8.Text = "8"
        Me.ToolTip2.SetToolTip(Me.PictureProg8, "Select Picture 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Foto 8.")
        Me.PictureProg8.UseVisualStyleBackColor = True
        '
        'Label671
        '
        Me.Label671.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label671.AutoSize = True
        Me.Label671.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.ForeColor = System.Drawing.Color.White
        Me.Label671.Location = New System.Drawing.Point(152, 18)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(85, 13)
        Me.Label671.TabIndex = 1912
        Me.Label671.Text = "Pop Out Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureCollage1
        '
        Me.PictureCollage1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage1.AutoSize = True
        Me.PictureCollage1.FlatAppearance.BorderSize = 0
        Me.PictureCollage1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage1.ForeColor = System.Drawing.Color.White
        Me.PictureCollage1.Location = New System.Drawing.Point(247, 16)
        Me.PictureCollage1.Name = "PictureCollage1"
        Me.PictureCollage1.Size = New System.Drawing.Size(29, 17)
        Me.PictureCollage1.TabIndex = 1913
        Me.PictureCollage1.Text = "1"
        Me.ToolTip2.SetToolTip(Me.PictureCollage1, "Select For Collage Picture 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 1 del Colage.")
        Me.PictureCollage1.UseVisualStyleBackColor = True
        '
        'PictureCollage2
        '
        Me.PictureCollage2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage2.AutoSize = True
        Me.PictureCollage2.FlatAppearance.BorderSize = 0
        Me.PictureCollage2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage2.ForeColor = System.Drawing.Color.White
        Me.PictureCollage2.Location = New System.Drawing.Point(283, 16)
        Me.PictureCollage2.Name = "PictureCollage2"
        Me.PictureCollage2.Size = New System.Drawing.Size(26, 17)
        Me.PictureCollage2.TabIndex = 1914
        Me.PictureCollage2.Text = "2"
        Me.ToolTip2.SetToolTip(Me.PictureCollage2, "Select For Collage Picture 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 2 del Colage.")
        Me.PictureCollage2.UseVisualStyleBackColor = True
        '
        'PictureCollage3
        '
        Me.PictureCollage3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage3.AutoSize = True
        Me.PictureCollage3.FlatAppearance.BorderSize = 0
        Me.PictureCollage3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage3.ForeColor = System.Drawing.Color.White
        Me.PictureCollage3.Location = New System.Drawing.Point(316, 16)
        Me.PictureCollage3.Name = "PictureCollage3"
        Me.PictureCollage3.Size = New System.Drawing.Size(27, 17)
        Me.PictureCollage3.TabIndex = 1915
        Me.PictureCollage3.Text = "3"
        Me.ToolTip2.SetToolTip(Me.PictureCollage3, "Select For Collage Picture 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 3 del Colage.")
        Me.PictureCollage3.UseVisualStyleBackColor = True
        '
        'PictureCollage4
        '
        Me.PictureCollage4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage4.AutoSize = True
        Me.PictureCollage4.FlatAppearance.BorderSize = 0
        Me.PictureCollage4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage4.ForeColor = System.Drawing.Color.White
        Me.PictureCollage4.Location = New System.Drawing.Point(350, 16)
        Me.PictureCollage4.Name = "PictureCollage4"
        Me.PictureCollage4.Size = New System.Drawing.Size(27, 17)
        Me.PictureCollage4.TabIndex = 1916
        Me.PictureCollage4.Text = "4"
        Me.ToolTip2.SetToolTip(Me.PictureCollage4, "Select For Collage Picture 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 4 del Colage.")
        Me.PictureCollage4.UseVisualStyleBackColor = True
        '
        'PictureCollage5
        '
        Me.PictureCollage5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage5.AutoSize = True
        Me.PictureCollage5.FlatAppearance.BorderSize = 0
        Me.PictureCollage5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage5.ForeColor = System.Drawing.Color.White
        Me.PictureCollage5.Location = New System.Drawing.Point(384, 16)
        Me.PictureCollage5.Name = "PictureCollage5"
        Me.PictureCollage5.Size = New System.Drawing.Size(26, 17)
        Me.PictureCollage5.TabIndex = 1917
        Me.PictureCollage5.Text = "5"
        Me.ToolTip2.SetToolTip(Me.PictureCollage5, "Select For Collage Picture 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 5 del Colage.")
        Me.PictureCollage5.UseVisualStyleBackColor = True
        '
        'PictureCollage6
        '
        Me.PictureCollage6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage6.AutoSize = True
        Me.PictureCollage6.FlatAppearance.BorderSize = 0
        Me.PictureCollage6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage6.ForeColor = System.Drawing.Color.White
        Me.PictureCollage6.Location = New System.Drawing.Point(417, 16)
        Me.PictureCollage6.Name = "PictureCollage6"
        Me.PictureCollage6.Size = New System.Drawing.Size(26, 17)
        Me.PictureCollage6.TabIndex = 1918
        Me.PictureCollage6.Text = "6"
        Me.ToolTip2.SetToolTip(Me.PictureCollage6, "Select For Collage Picture 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 6 del Colage.")
        Me.PictureCollage6.UseVisualStyleBackColor = True
        '
        'PictureCollage8
        '
        Me.PictureCollage8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage8.AutoSize = True
        Me.PictureCollage8.FlatAppearance.BorderSize = 0
        Me.PictureCollage8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage8.ForeColor = System.Drawing.Color.White
        Me.PictureCollage8.Location = New System.Drawing.Point(482, 16)
        Me.PictureCollage8.Name = "PictureCollage8"
        Me.PictureCollage8.Size = New System.Drawing.Size(29, 17)
        Me.PictureCollage8.TabIndex = 1919
        Me.PictureCollage8.Text = "8"
        Me.ToolTip2.SetToolTip(Me.PictureCollage8, "Select For Collage Picture 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 8 del Colage.")
        Me.PictureCollage8.UseVisualStyleBackColor = True
        '
        'PictureCollage7
        '
        Me.PictureCollage7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCollage7.AutoSize = True
        Me.PictureCollage7.FlatAppearance.BorderSize = 0
        Me.PictureCollage7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureCollage7.ForeColor = System.Drawing.Color.White
        Me.PictureCollage7.Location = New System.Drawing.Point(450, 16)
        Me.PictureCollage7.Name = "PictureCollage7"
        Me.PictureCollage7.Size = New System.Drawing.Size(25, 17)
        Me.PictureCollage7.TabIndex = 1920
        Me.PictureCollage7.Text = "7"
        Me.ToolTip2.SetToolTip(Me.PictureCollage7, "Select For Collage Picture 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Número 7 del Colage.")
        Me.PictureCollage7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel21.Controls.Add(Me.Label665, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Label661, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel1, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel2, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel3, 0, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel4, 0, 4)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel5, 0, 5)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel6, 0, 6)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel7, 0, 7)
        Me.TableLayoutPanel21.Controls.Add(Me.TactsOptionLabel8, 0, 8)
        Me.TableLayoutPanel21.Controls.Add(Me.Label675, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Label676, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.Label678, 1, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.Label679, 1, 4)
        Me.TableLayoutPanel21.Controls.Add(Me.Label650, 1, 5)
        Me.TableLayoutPanel21.Controls.Add(Me.Label651, 1, 6)
        Me.TableLayoutPanel21.Controls.Add(Me.Label652, 1, 7)
        Me.TableLayoutPanel21.Controls.Add(Me.Label653, 1, 8)
        Me.TableLayoutPanel21.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel21.ForeColor = System.Drawing.Color.White
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(24, 271)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 9
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(268, 275)
        Me.TableLayoutPanel21.TabIndex = 1913
        '
        'Label665
        '
        Me.Label665.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label665.AutoSize = True
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label665.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.ForeColor = System.Drawing.Color.White
        Me.Label665.Location = New System.Drawing.Point(150, 10)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(71, 13)
        Me.Label665.TabIndex = 1914
        Me.Label665.Text = "Code Number"
        '
        'Label661
        '
        Me.Label661.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label661.AutoSize = True
        Me.Label661.BackColor = System.Drawing.Color.Transparent
        Me.Label661.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label661.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label661.ForeColor = System.Drawing.Color.White
        Me.Label661.Location = New System.Drawing.Point(4, 10)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(97, 13)
        Me.Label661.TabIndex = 1914
        Me.Label661.Text = "Action Descriptions"
        '
        'TactsOptionLabel1
        '
        Me.TactsOptionLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel1.AutoSize = True
        Me.TactsOptionLabel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel1.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel1.Location = New System.Drawing.Point(4, 41)
        Me.TactsOptionLabel1.Name = "TactsOptionLabel1"
        Me.TactsOptionLabel1.Size = New System.Drawing.Size(27, 13)
        Me.TactsOptionLabel1.TabIndex = 1874
        Me.TactsOptionLabel1.Text = "Play"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel1, "Poner en Marcha.")
        '
        'TactsOptionLabel2
        '
        Me.TactsOptionLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel2.AutoSize = True
        Me.TactsOptionLabel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel2.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel2.Location = New System.Drawing.Point(4, 69)
        Me.TactsOptionLabel2.Name = "TactsOptionLabel2"
        Me.TactsOptionLabel2.Size = New System.Drawing.Size(28, 13)
        Me.TactsOptionLabel2.TabIndex = 1874
        Me.TactsOptionLabel2.Text = "Stop"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel2, "Detener.")
        '
        'TactsOptionLabel3
        '
        Me.TactsOptionLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel3.AutoSize = True
        Me.TactsOptionLabel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel3.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel3.Location = New System.Drawing.Point(4, 98)
        Me.TactsOptionLabel3.Name = "TactsOptionLabel3"
        Me.TactsOptionLabel3.Size = New System.Drawing.Size(29, 13)
        Me.TactsOptionLabel3.TabIndex = 1876
        Me.TactsOptionLabel3.Text = "Next"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel3, "Próximo.")
        '
        'TactsOptionLabel4
        '
        Me.TactsOptionLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel4.AutoSize = True
        Me.TactsOptionLabel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel4.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel4.Location = New System.Drawing.Point(4, 129)
        Me.TactsOptionLabel4.Name = "TactsOptionLabel4"
        Me.TactsOptionLabel4.Size = New System.Drawing.Size(48, 13)
        Me.TactsOptionLabel4.TabIndex = 1877
        Me.TactsOptionLabel4.Text = "Previous"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel4, "Selección previa.")
        '
        'TactsOptionLabel5
        '
        Me.TactsOptionLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel5.AutoSize = True
        Me.TactsOptionLabel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel5.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel5.Location = New System.Drawing.Point(4, 161)
        Me.TactsOptionLabel5.Name = "TactsOptionLabel5"
        Me.TactsOptionLabel5.Size = New System.Drawing.Size(76, 13)
        Me.TactsOptionLabel5.TabIndex = 1878
        Me.TactsOptionLabel5.Text = "Lower Volume "
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel5, "Bajar Volúmen.")
        '
        'TactsOptionLabel6
        '
        Me.TactsOptionLabel6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel6.AutoSize = True
        Me.TactsOptionLabel6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel6.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel6.Location = New System.Drawing.Point(4, 192)
        Me.TactsOptionLabel6.Name = "TactsOptionLabel6"
        Me.TactsOptionLabel6.Size = New System.Drawing.Size(71, 13)
        Me.TactsOptionLabel6.TabIndex = 1879
        Me.TactsOptionLabel6.Text = "Raise Volume"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel6, "Subir Volúmen")
        '
        'TactsOptionLabel7
        '
        Me.TactsOptionLabel7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel7.AutoSize = True
        Me.TactsOptionLabel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel7.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel7.Location = New System.Drawing.Point(4, 222)
        Me.TactsOptionLabel7.Name = "TactsOptionLabel7"
        Me.TactsOptionLabel7.Size = New System.Drawing.Size(36, 13)
        Me.TactsOptionLabel7.TabIndex = 1880
        Me.TactsOptionLabel7.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel7, "Pausar.")
        '
        'TactsOptionLabel8
        '
        Me.TactsOptionLabel8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TactsOptionLabel8.AutoSize = True
        Me.TactsOptionLabel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactsOptionLabel8.ForeColor = System.Drawing.Color.White
        Me.TactsOptionLabel8.Location = New System.Drawing.Point(4, 252)
        Me.TactsOptionLabel8.Name = "TactsOptionLabel8"
        Me.TactsOptionLabel8.Size = New System.Drawing.Size(70, 13)
        Me.TactsOptionLabel8.TabIndex = 1881
        Me.TactsOptionLabel8.Text = "Add Selection"
        Me.ToolTip2.SetToolTip(Me.TactsOptionLabel8, "Añadir Selección.")
        '
        'Label675
        '
        Me.Label675.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label675.AutoSize = True
        Me.Label675.BackColor = System.Drawing.Color.Transparent
        Me.Label675.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label675.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label675.Location = New System.Drawing.Point(179, 40)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(14, 15)
        Me.Label675.TabIndex = 1881
        Me.Label675.Text = "1"
        '
        'Label676
        '
        Me.Label676.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label676.AutoSize = True
        Me.Label676.BackColor = System.Drawing.Color.Transparent
        Me.Label676.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label676.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label676.Location = New System.Drawing.Point(179, 68)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(14, 15)
        Me.Label676.TabIndex = 1882
        Me.Label676.Text = "2"
        '
        'Label678
        '
        Me.Label678.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label678.AutoSize = True
        Me.Label678.BackColor = System.Drawing.Color.Transparent
        Me.Label678.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label678.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label678.Location = New System.Drawing.Point(179, 97)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(14, 15)
        Me.Label678.TabIndex = 1884
        Me.Label678.Text = "3"
        '
        'Label679
        '
        Me.Label679.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label679.AutoSize = True
        Me.Label679.BackColor = System.Drawing.Color.Transparent
        Me.Label679.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label679.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label679.Location = New System.Drawing.Point(179, 128)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(14, 15)
        Me.Label679.TabIndex = 1885
        Me.Label679.Text = "4"
        '
        'Label650
        '
        Me.Label650.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label650.AutoSize = True
        Me.Label650.BackColor = System.Drawing.Color.Transparent
        Me.Label650.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label650.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label650.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label650.Location = New System.Drawing.Point(179, 160)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(14, 15)
        Me.Label650.TabIndex = 1907
        Me.Label650.Text = "5"
        '
        'Label651
        '
        Me.Label651.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label651.AutoSize = True
        Me.Label651.BackColor = System.Drawing.Color.Transparent
        Me.Label651.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label651.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label651.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label651.Location = New System.Drawing.Point(179, 191)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(14, 15)
        Me.Label651.TabIndex = 1908
        Me.Label651.Text = "6"
        '
        'Label652
        '
        Me.Label652.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label652.AutoSize = True
        Me.Label652.BackColor = System.Drawing.Color.Transparent
        Me.Label652.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label652.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label652.Location = New System.Drawing.Point(179, 221)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(14, 15)
        Me.Label652.TabIndex = 1909
        Me.Label652.Text = "7"
        '
        'Label653
        '
        Me.Label653.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label653.AutoSize = True
        Me.Label653.BackColor = System.Drawing.Color.Transparent
        Me.Label653.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label653.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label653.Location = New System.Drawing.Point(179, 251)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(14, 15)
        Me.Label653.TabIndex = 1910
        Me.Label653.Text = "8"
        '
        'ActionsPanelClose
        '
        Me.ActionsPanelClose.BackColor = System.Drawing.Color.Transparent
        Me.ActionsPanelClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionsPanelClose.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.ActionsPanelClose.Location = New System.Drawing.Point(287, 563)
        Me.ActionsPanelClose.Name = "ActionsPanelClose"
        Me.ActionsPanelClose.Size = New System.Drawing.Size(16, 16)
        Me.ActionsPanelClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ActionsPanelClose.TabIndex = 1873
        Me.ActionsPanelClose.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ActionsPanelClose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel16.ColumnCount = 9
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label666, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label662, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label659, 8, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput8, 8, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label725, 6, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label726, 7, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label656, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label658, 5, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label657, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label713, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label655, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput1, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput2, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput3, 3, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput4, 4, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput5, 5, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput6, 6, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.TAtextOptInput7, 7, 1)
        Me.TableLayoutPanel16.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(189, 168)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(350, 79)
        Me.TableLayoutPanel16.TabIndex = 1872
        '
        'Label666
        '
        Me.Label666.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label666.AutoSize = True
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label666.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.ForeColor = System.Drawing.Color.White
        Me.Label666.Location = New System.Drawing.Point(4, 7)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(78, 26)
        Me.Label666.TabIndex = 1915
        Me.Label666.Text = "Texts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Picture Frames"
        '
        'Label662
        '
        Me.Label662.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label662.AutoSize = True
        Me.Label662.BackColor = System.Drawing.Color.Transparent
        Me.Label662.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label662.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label662.ForeColor = System.Drawing.Color.White
        Me.Label662.Location = New System.Drawing.Point(4, 52)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(97, 13)
        Me.Label662.TabIndex = 1915
        Me.Label662.Text = "Action Descriptions"
        '
        'Label659
        '
        Me.Label659.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label659.AutoSize = True
        Me.Label659.BackColor = System.Drawing.Color.Transparent
        Me.Label659.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label659.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label659.Location = New System.Drawing.Point(324, 13)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(16, 13)
        Me.Label659.TabIndex = 1915
        Me.Label659.Text = "8:"
        '
        'TAtextOptInput8
        '
        Me.TAtextOptInput8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput8.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput8.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput8.Location = New System.Drawing.Point(322, 49)
        Me.TAtextOptInput8.Name = "TAtextOptInput8"
        Me.TAtextOptInput8.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput8.TabIndex = 1915
        Me.TAtextOptInput8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput8, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label725
        '
        Me.Label725.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label725.AutoSize = True
        Me.Label725.BackColor = System.Drawing.Color.Transparent
        Me.Label725.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label725.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label725.Location = New System.Drawing.Point(261, 13)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(16, 13)
        Me.Label725.TabIndex = 1913
        Me.Label725.Text = "6:"
        '
        'Label726
        '
        Me.Label726.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label726.AutoSize = True
        Me.Label726.BackColor = System.Drawing.Color.Transparent
        Me.Label726.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label726.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label726.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label726.Location = New System.Drawing.Point(291, 13)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(16, 13)
        Me.Label726.TabIndex = 1914
        Me.Label726.Text = "7:"
        '
        'Label656
        '
        Me.Label656.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label656.AutoSize = True
        Me.Label656.BackColor = System.Drawing.Color.Transparent
        Me.Label656.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label656.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
