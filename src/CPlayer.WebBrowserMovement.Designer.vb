Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()

        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.24644!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.30293!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.98014!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.32466!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.09995!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.703918!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34194!))
        Me.TableLayoutPanel44.Controls.Add(Me.Label701, 4, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label702, 2, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label799, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel1, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel3, 1, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel4, 1, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel2, 1, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.Label871, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel5, 4, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.Label872, 5, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel6, 4, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel7, 4, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavSel8, 4, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.Label873, 6, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel1, 2, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel2, 2, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel4, 2, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel5, 5, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel6, 5, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel7, 5, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel8, 5, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.Label874, 5, 5)
        Me.TableLayoutPanel44.Controls.Add(Me.WebMovActvChk, 6, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.WebNavTimSel3, 2, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.Label862, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.Label863, 0, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.Label864, 0, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.Label865, 0, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.Label866, 3, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label867, 3, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.Label868, 3, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.Label869, 3, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.Label870, 3, 4)
        Me.TableLayoutPanel44.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(4, 3)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 6
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(837, 157)
        Me.TableLayoutPanel44.TabIndex = 2
        '
        'Label701
        '
        Me.Label701.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label701.AutoSize = True
        Me.Label701.BackColor = System.Drawing.Color.Transparent
        Me.Label701.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label701.Location = New System.Drawing.Point(543, 6)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(77, 13)
        Me.Label701.TabIndex = 1649
        Me.Label701.Text = "Select Browser"
        '
        'Label702
        '
        Me.Label702.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label702.AutoSize = True
        Me.Label702.BackColor = System.Drawing.Color.Transparent
        Me.Label702.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label702.Location = New System.Drawing.Point(285, 6)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(38, 13)
        Me.Label702.TabIndex = 1608
        Me.Label702.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label799
        '
        Me.Label799.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label799.AutoSize = True
        Me.Label799.BackColor = System.Drawing.Color.Transparent
        Me.Label799.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label799.Location = New System.Drawing.Point(28, 6)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(112, 13)
        Me.Label799.TabIndex = 1653
        Me.Label799.Text = "Players Web Browsers"
        '
        'WebNavSel1
        '
        Me.WebNavSel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel1.AutoSize = True
        Me.WebNavSel1.BackColor = System.Drawing.Color.Black
        Me.WebNavSel1.FlatAppearance.BorderSize = 0
        Me.WebNavSel1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel1.ForeColor = System.Drawing.Color.White
        Me.WebNavSel1.Location = New System.Drawing.Point(197, 31)
        Me.WebNavSel1.Name = "WebNavSel1"
        Me.WebNavSel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel1.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel1.TabIndex = 1659
        Me.WebNavSel1.Text = "1"
        Me.ToolTip2.SetToolTip(Me.WebNavSel1, "Seleccionar Navegador 1.")
        Me.WebNavSel1.UseVisualStyleBackColor = False
        '
        'WebNavSel3
        '
        Me.WebNavSel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel3.AutoSize = True
        Me.WebNavSel3.BackColor = System.Drawing.Color.Black
        Me.WebNavSel3.Enabled = False
        Me.WebNavSel3.FlatAppearance.BorderSize = 0
        Me.WebNavSel3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel3.ForeColor = System.Drawing.Color.White
        Me.WebNavSel3.Location = New System.Drawing.Point(197, 84)
        Me.WebNavSel3.Name = "WebNavSel3"
        Me.WebNavSel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel3.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel3.TabIndex = 1662
        Me.WebNavSel3.Text = "3"
        Me.ToolTip2.SetToolTip(Me.WebNavSel3, "Seleccionar Navegador 3.")
        Me.WebNavSel3.UseVisualStyleBackColor = False
        '
        'WebNavSel4
        '
        Me.WebNavSel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel4.AutoSize = True
        Me.WebNavSel4.BackColor = System.Drawing.Color.Black
        Me.WebNavSel4.Enabled = False
        Me.WebNavSel4.FlatAppearance.BorderSize = 0
        Me.WebNavSel4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel4.ForeColor = System.Drawing.Color.White
        Me.WebNavSel4.Location = New System.Drawing.Point(197, 111)
        Me.WebNavSel4.Name = "WebNavSel4"
        Me.WebNavSel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel4.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel4.TabIndex = 1663
        Me.WebNavSel4.Text = "4"
        Me.ToolTip2.SetToolTip(Me.WebNavSel4, "Seleccionar Navegador 4.")
        Me.WebNavSel4.UseVisualStyleBackColor = False
        '
        'WebNavSel2
        '
        Me.WebNavSel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel2.AutoSize = True
        Me.WebNavSel2.BackColor = System.Drawing.Color.Black
        Me.WebNavSel2.Enabled = False
        Me.WebNavSel2.FlatAppearance.BorderSize = 0
        Me.WebNavSel2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel2.ForeColor = System.Drawing.Color.White
        Me.WebNavSel2.Location = New System.Drawing.Point(197, 58)
        Me.WebNavSel2.Name = "WebNavSel2"
        Me.WebNavSel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel2.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel2.TabIndex = 1661
        Me.WebNavSel2.Text = "2"
        Me.ToolTip2.SetToolTip(Me.WebNavSel2, "Seleccionar Navegador 2.")
        Me.WebNavSel2.UseVisualStyleBackColor = False
        '
        'Label871
        '
        Me.Label871.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label871.AutoSize = True
        Me.Label871.BackColor = System.Drawing.Color.Transparent
        Me.Label871.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label871.Location = New System.Drawing.Point(173, 6)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(77, 13)
        Me.Label871.TabIndex = 1648
        Me.Label871.Text = "Select Browser"
        '
        'WebNavSel5
        '
        Me.WebNavSel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel5.AutoSize = True
        Me.WebNavSel5.BackColor = System.Drawing.Color.Black
        Me.WebNavSel5.Enabled = False
        Me.WebNavSel5.FlatAppearance.BorderSize = 0
        Me.WebNavSel5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel5.ForeColor = System.Drawing.Color.White
        Me.WebNavSel5.Location = New System.Drawing.Point(567, 31)
        Me.WebNavSel5.Name = "WebNavSel5"
        Me.WebNavSel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel5.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel5.TabIndex = 1664
        Me.WebNavSel5.Text = "5"
        Me.ToolTip2.SetToolTip(Me.WebNavSel5, "Seleccionar Navegador 5.")
        Me.WebNavSel5.UseVisualStyleBackColor = False
        '
        'Label872
        '
        Me.Label872.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label872.AutoSize = True
        Me.Label872.BackColor = System.Drawing.Color.Transparent
        Me.Label872.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label872.Location = New System.Drawing.Point(654, 6)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(38, 13)
        Me.Label872.TabIndex = 1607
        Me.Label872.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'WebNavSel6
        '
        Me.WebNavSel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel6.AutoSize = True
        Me.WebNavSel6.BackColor = System.Drawing.Color.Black
        Me.WebNavSel6.Enabled = False
        Me.WebNavSel6.FlatAppearance.BorderSize = 0
        Me.WebNavSel6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel6.ForeColor = System.Drawing.Color.White
        Me.WebNavSel6.Location = New System.Drawing.Point(567, 58)
        Me.WebNavSel6.Name = "WebNavSel6"
        Me.WebNavSel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel6.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel6.TabIndex = 1665
        Me.WebNavSel6.Text = "6"
        Me.ToolTip2.SetToolTip(Me.WebNavSel6, "Seleccionar Navegador 6.")
        Me.WebNavSel6.UseVisualStyleBackColor = False
        '
        'WebNavSel7
        '
        Me.WebNavSel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel7.AutoSize = True
        Me.WebNavSel7.BackColor = System.Drawing.Color.Black
        Me.WebNavSel7.Enabled = False
        Me.WebNavSel7.FlatAppearance.BorderSize = 0
        Me.WebNavSel7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel7.ForeColor = System.Drawing.Color.White
        Me.WebNavSel7.Location = New System.Drawing.Point(567, 84)
        Me.WebNavSel7.Name = "WebNavSel7"
        Me.WebNavSel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel7.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel7.TabIndex = 1666
        Me.WebNavSel7.Text = "7"
        Me.ToolTip2.SetToolTip(Me.WebNavSel7, "Seleccionar Navegador 7.")
        Me.WebNavSel7.UseVisualStyleBackColor = False
        '
        'WebNavSel8
        '
        Me.WebNavSel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavSel8.AutoSize = True
        Me.WebNavSel8.BackColor = System.Drawing.Color.Black
        Me.WebNavSel8.Enabled = False
        Me.WebNavSel8.FlatAppearance.BorderSize = 0
        Me.WebNavSel8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.WebNavSel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebNavSel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavSel8.ForeColor = System.Drawing.Color.White
        Me.WebNavSel8.Location = New System.Drawing.Point(567, 111)
        Me.WebNavSel8.Name = "WebNavSel8"
        Me.WebNavSel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebNavSel8.Size = New System.Drawing.Size(29, 17)
        Me.WebNavSel8.TabIndex = 1667
        Me.WebNavSel8.Text = "8"
        Me.ToolTip2.SetToolTip(Me.WebNavSel8, "Seleccionar Navegador 8.")
        Me.WebNavSel8.UseVisualStyleBackColor = False
        '
        'Label873
        '
        Me.Label873.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label873.AutoSize = True
        Me.Label873.BackColor = System.Drawing.Color.Transparent
        Me.Label873.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.ForeColor = System.Drawing.Color.White
        Me.Label873.Location = New System.Drawing.Point(725, 6)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(100, 13)
        Me.Label873.TabIndex = 1649
        Me.Label873.Text = "Activate  Movement"
        '
        'WebNavTimSel1
        '
        Me.WebNavTimSel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel1.Location = New System.Drawing.Point(282, 29)
        Me.WebNavTimSel1.MaxLength = 6
        Me.WebNavTimSel1.Name = "WebNavTimSel1"
        Me.WebNavTimSel1.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel1.TabIndex = 1612
        Me.WebNavTimSel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel1, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia.")
        '
        'WebNavTimSel2
        '
        Me.WebNavTimSel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel2.Location = New System.Drawing.Point(282, 57)
        Me.WebNavTimSel2.MaxLength = 6
        Me.WebNavTimSel2.Name = "WebNavTimSel2"
        Me.WebNavTimSel2.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel2.TabIndex = 1613
        Me.WebNavTimSel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel2, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WebNavTimSel4
        '
        Me.WebNavTimSel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel4.Location = New System.Drawing.Point(282, 110)
        Me.WebNavTimSel4.MaxLength = 6
        Me.WebNavTimSel4.Name = "WebNavTimSel4"
        Me.WebNavTimSel4.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel4.TabIndex = 1615
        Me.WebNavTimSel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel4, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WebNavTimSel5
        '
        Me.WebNavTimSel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel5.Location = New System.Drawing.Point(650, 29)
        Me.WebNavTimSel5.MaxLength = 6
        Me.WebNavTimSel5.Name = "WebNavTimSel5"
        Me.WebNavTimSel5.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel5.TabIndex = 1616
        Me.WebNavTimSel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel5, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WebNavTimSel6
        '
        Me.WebNavTimSel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel6.Location = New System.Drawing.Point(650, 57)
        Me.WebNavTimSel6.MaxLength = 6
        Me.WebNavTimSel6.Name = "WebNavTimSel6"
        Me.WebNavTimSel6.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel6.TabIndex = 1617
        Me.WebNavTimSel6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel6, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WebNavTimSel7
        '
        Me.WebNavTimSel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel7.Location = New System.Drawing.Point(650, 83)
        Me.WebNavTimSel7.MaxLength = 6
        Me.WebNavTimSel7.Name = "WebNavTimSel7"
        Me.WebNavTimSel7.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel7.TabIndex = 1618
        Me.WebNavTimSel7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel7, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WebNavTimSel8
        '
        Me.WebNavTimSel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel8.Location = New System.Drawing.Point(650, 110)
        Me.WebNavTimSel8.MaxLength = 6
        Me.WebNavTimSel8.Name = "WebNavTimSel8"
        Me.WebNavTimSel8.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel8.TabIndex = 1619
        Me.WebNavTimSel8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel8, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.BackColor = System.Drawing.Color.Transparent
        Me.Label874.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label874.ForeColor = System.Drawing.Color.White
        Me.Label874.Location = New System.Drawing.Point(636, 133)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(0, 13)
        Me.Label874.TabIndex = 1654
        '
        'WebMovActvChk
        '
        Me.WebMovActvChk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.WebMovActvChk.AutoSize = True
        Me.WebMovActvChk.BackColor = System.Drawing.Color.Black
        Me.WebMovActvChk.FlatAppearance.BorderSize = 0
        Me.WebMovActvChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.WebMovActvChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebMovActvChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebMovActvChk.ForeColor = System.Drawing.Color.White
        Me.WebMovActvChk.Location = New System.Drawing.Point(769, 29)
        Me.WebMovActvChk.Name = "WebMovActvChk"
        Me.WebMovActvChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WebMovActvChk.Size = New System.Drawing.Size(12, 21)
        Me.WebMovActvChk.TabIndex = 1665
        Me.ToolTip2.SetToolTip(Me.WebMovActvChk, "Activate Navigator Movements" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Movimientos de" & _
        " los Navegadores")
        Me.WebMovActvChk.UseVisualStyleBackColor = False
        '
        'WebNavTimSel3
        '
        Me.WebNavTimSel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebNavTimSel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WebNavTimSel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebNavTimSel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebNavTimSel3.Location = New System.Drawing.Point(282, 83)
        Me.WebNavTimSel3.MaxLength = 6
        Me.WebNavTimSel3.Name = "WebNavTimSel3"
        Me.WebNavTimSel3.Size = New System.Drawing.Size(45, 20)
        Me.WebNavTimSel3.TabIndex = 1614
        Me.WebNavTimSel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.WebNavTimSel3, "Entrar el tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label862
        '
        Me.Label862.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label862.AutoSize = True
        Me.Label862.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label862.Location = New System.Drawing.Point(45, 33)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(78, 13)
        Me.Label862.TabIndex = 1705
        Me.Label862.Text = "Web Browser 1"
        '
        'Label863
        '
        Me.Label863.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label863.AutoSize = True
        Me.Label863.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label863.Location = New System.Drawing.Point(45, 60)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(78, 13)
        Me.Label863.TabIndex = 1706
        Me.Label863.Text = "Web Browser 2"
        '
        'Label864
        '
        Me.Label864.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label864.AutoSize = True
        Me.Label864.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label864.Location = New System.Drawing.Point(44, 86)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(80, 13)
        Me.Label864.TabIndex = 1707
        Me.Label864.Text = "Web Browser 3 "
        '
        'Label865
        '
        Me.Label865.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label865.AutoSize = True
        Me.Label865.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label865.Location = New System.Drawing.Point(45, 113)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(78, 13)
        Me.Label865.TabIndex = 1708
        Me.Label865.Text = "Web Browser 4"
        '
        'Label866
        '
        Me.Label866.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label866.AutoSize = True
        Me.Label866.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label866.Location = New System.Drawing.Point(387, 6)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(112, 13)
        Me.Label866.TabIndex = 1709
        Me.Label866.Text = "Players Web Browsers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label867
        '
        Me.Label867.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label867.AutoSize = True
        Me.Label867.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label867.Location = New System.Drawing.Point(404, 33)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(78, 13)
        Me.Label867.TabIndex = 1710
        Me.Label867.Text = "Web Browser 5"
        '
        'Label868
        '
        Me.Label868.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label868.AutoSize = True
        Me.Label868.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label868.Location = New System.Drawing.Point(404, 60)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(78, 13)
        Me.Label868.TabIndex = 1711
        Me.Label868.Text = "Web Browser 6"
        '
        'Label869
        '
        Me.Label869.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label869.AutoSize = True
        Me.Label869.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label869.Location = New System.Drawing.Point(404, 86)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(78, 13)
        Me.Label869.TabIndex = 1712
        Me.Label869.Text = "Web Browser 7"
        '
        'Label870
        '
        Me.Label870.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label870.AutoSize = True
        Me.Label870.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label870.Location = New System.Drawing.Point(404, 113)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(78, 13)
        Me.Label870.TabIndex = 1713
        Me.Label870.Text = "Web Browser 8"
        '
        'CodePrev4
        '
        Me.CodePrev4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CodePrev4.AutoSize = True
        Me.CodePrev4.BackColor = System.Drawing.Color.Transparent
        Me.CodePrev4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodePrev4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodePrev4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodePrev4.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodePrev4.Location = New System.Drawing.Point(1250, 179)
        Me.CodePrev4.Name = "CodePrev4"
        Me.CodePrev4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodePrev4.Size = New System.Drawing.Size(25, 13)
        Me.CodePrev4.TabIndex = 1881
        Me.CodePrev4.Text = "4"
        Me.CodePrev4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CodePrev4.UseVisualStyleBackColor = False
        Me.CodePrev4.Visible = False
        '
        'GfUp
        '
        Me.GfUp.BackColor = System.Drawing.Color.Transparent
        Me.GfUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GfUp.Image = My.Resources.Resources.application_get
        Me.GfUp.Location = New System.Drawing.Point(425, 344)
        Me.GfUp.Name = "GfUp"
        Me.GfUp.Size = New System.Drawing.Size(16, 16)
        Me.GfUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GfUp.TabIndex = 1585
        Me.GfUp.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GfUp, "Minimize Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar Opciones.")
        '
        'UpForLoctns
        '
        Me.UpForLoctns.BackColor = System.Drawing.Color.Transparent
        Me.UpForLoctns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpForLoctns.Image = My.Resources.Resources.application_get
        Me.UpForLoctns.Location = New System.Drawing.Point(425, 548)
        Me.UpForLoctns.Name = "UpForLoctns"
        Me.UpForLoctns.Size = New System.Drawing.Size(16, 16)
        Me.UpForLoctns.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpForLoctns.TabIndex = 1628
        Me.UpForLoctns.TabStop = False
        Me.ToolTip2.SetToolTip(Me.UpForLoctns, "Minimize Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TimmingTimelb
        '
        Me.TimmingTimelb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimmingTimelb.AutoSize = True
        Me.TimmingTimelb.BackColor = System.Drawing.Color.Transparent
        Me.TimmingTimelb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimmingTimelb.ForeColor = System.Drawing.Color.White
        Me.TimmingTimelb.Location = New System.Drawing.Point(1242, 194)
        Me.TimmingTimelb.Name = "TimmingTimelb"
        Me.TimmingTimelb.Size = New System.Drawing.Size(30, 13)
        Me.TimmingTimelb.TabIndex = 1648
        Me.TimmingTimelb.Text = "Time"
        '
        'GlobalFGroup
        '
        Me.GlobalFGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlobalFGroup.Controls.Add(Me.ConfigOff)
        Me.GlobalFGroup.Controls.Add(Me.Button11)
        Me.GlobalFGroup.Controls.Add(Me.MenuStrip1)
        Me.GlobalFGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlobalFGroup.Location = New System.Drawing.Point(8, 0)
        Me.GlobalFGroup.Name = "GlobalFGroup"
        Me.GlobalFGroup.Size = New System.Drawing.Size(853, 42)
        Me.GlobalFGroup.TabIndex = 1194
        Me.GlobalFGroup.TabStop = False
        '
        'ConfigOff
        '
        Me.ConfigOff.AutoSize = True
        Me.ConfigOff.BackColor = System.Drawing.Color.SaddleBrown
        Me.ConfigOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfigOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigOff.ForeColor = System.Drawing.Color.White
        Me.ConfigOff.Location = New System.Drawing.Point(326, 15)
        Me.ConfigOff.Name = "ConfigOff"
        Me.ConfigOff.Size = New System.Drawing.Size(196, 22)
        Me.ConfigOff.TabIndex = 1193
        Me.ConfigOff.Text = "Command Work Center"
        Me.ConfigOff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ConfigOff, "Estación de Configuraciones Generales.")
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(0, 24)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(853, 1)
        Me.Button11.TabIndex = 1194
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Controls.Add(Me.HideAllListPlyView, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ViewHideLists, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ViewHidePlayers, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(8, 6)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(852, 35)
        Me.TableLayoutPanel13.TabIndex = 1
        '
        'HideAllListPlyView
        '
        Me.HideAllListPlyView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.HideAllListPlyView.AutoSize = True
        Me.HideAllListPlyView.BackColor = System.Drawing.Color.Black
        Me.HideAllListPlyView.FlatAppearance.BorderSize = 0
        Me.HideAllListPlyView.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.HideAllListPlyView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideAllListPlyView.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideAllListPlyView.ForeColor = System.Drawing.Color.White
        Me.HideAllListPlyView.Location = New System.Drawing.Point(323, 4)
        Me.HideAllListPlyView.Name = "HideAllListPlyView"
        Me.HideAllListPlyView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HideAllListPlyView.Size = New System.Drawing.Size(204, 27)
        Me.HideAllListPlyView.TabIndex = 1703
        Me.HideAllListPlyView.Text = "Hide / View: Players, Playlists, Viewers"
        Me.ToolTip2.SetToolTip(Me.HideAllListPlyView, "Ocultar Reproductores / Listados / Visualisadores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideAllListPlyView.UseVisualStyleBackColor = False
        '
        'ViewHideLists
        '
        Me.ViewHideLists.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ViewHideLists.AutoSize = True
        Me.ViewHideLists.BackColor = System.Drawing.Color.Black
        Me.ViewHideLists.FlatAppearance.BorderSize = 0
        Me.ViewHideLists.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ViewHideLists.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHideLists.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHideLists.ForeColor = System.Drawing.Color.White
        Me.ViewHideLists.Location = New System.Drawing.Point(648, 4)
        Me.ViewHideLists.Name = "ViewHideLists"
        Me.ViewHideLists.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHideLists.Size = New System.Drawing.Size(121, 27)
        Me.ViewHideLists.TabIndex = 1702
        Me.ViewHideLists.Text = "Hide / View: Playlists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.ViewHideLists, "Ocultar / Visualizar los listados de los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewHideLists.UseVisualStyleBackColor = False
        '
        'ViewHidePlayers
        '
        Me.ViewHidePlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewHidePlayers.AutoSize = True
        Me.ViewHidePlayers.BackColor = System.Drawing.Color.Black
        Me.ViewHidePlayers.FlatAppearance.BorderSize = 0
        Me.ViewHidePlayers.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ViewHidePlayers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHidePlayers.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHidePlayers.ForeColor = System.Drawing.Color.White
        Me.ViewHidePlayers.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEUP, 9)
        Me.ViewHidePlayers.Name = "ViewHidePlayers"
        Me.ViewHidePlayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHidePlayers.Size = New System.Drawing.Size(156, 17)
        Me.ViewHidePlayers.TabIndex = 1701
        Me.ViewHidePlayers.Text = "Hide / View: Players Viewers"
        Me.ToolTip2.SetToolTip(Me.ViewHidePlayers, "Ocultar / Visualizar los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewHidePlayers.UseVisualStyleBackColor = False
        '
        'GFDown
        '
        Me.GFDown.BackColor = System.Drawing.Color.Transparent
        Me.GFDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFDown.Image = My.Resources.Resources.application_put
        Me.GFDown.Location = New System.Drawing.Point(425, 35)
        Me.GFDown.Name = "GFDown"
        Me.GFDown.Size = New System.Drawing.Size(16, 16)
        Me.GFDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GFDown.TabIndex = 1910
        Me.GFDown.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GFDown, "Expand Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir Opciones.")
        '
        'mouseOutGo
        '
        Me.mouseOutGo.BackColor = System.Drawing.Color.LawnGreen
        Me.mouseOutGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mouseOutGo.FlatAppearance.BorderSize = 0
        Me.mouseOutGo.Image = My.Resources.Resources.mouse
        Me.mouseOutGo.Location = New System.Drawing.Point(16, 181)
        Me.mouseOutGo.Name = "mouseOutGo"
        Me.mouseOutGo.Size = New System.Drawing.Size(18, 17)
        Me.mouseOutGo.TabIndex = 1660
        Me.ToolTip2.SetToolTip(Me.mouseOutGo, "2 Clics usando la izquierda del Ratón.")
        Me.mouseOutGo.UseVisualStyleBackColor = False
        '
        'mouseGo
        '
        Me.mouseGo.BackColor = System.Drawing.Color.LawnGreen
        Me.mouseGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mouseGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mouseGo.FlatAppearance.BorderSize = 0
        Me.mouseGo.Image = My.Resources.Resources.mouse
        Me.mouseGo.Location = New System.Drawing.Point(16, 149)
        Me.mouseGo.Name = "mouseGo"
        Me.mouseGo.Size = New System.Drawing.Size(18, 17)
        Me.mouseGo.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.mouseGo, "1 Pelnelia usando la izquierda del Ratón.")
        Me.mouseGo.UseVisualStyleBackColor = False
        '
        'mousePosY
        '
        Me.mousePosY.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosY.Location = New System.Drawing.Point(135, 110)
        Me.mousePosY.MaxLength = 4
        Me.mousePosY.Name = "mousePosY"
        Me.mousePosY.Size = New System.Drawing.Size(39, 22)
        Me.mousePosY.TabIndex = 1658
        Me.mousePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosY, "Enter Value for the Y Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de" & _
        " Y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mousePosX
        '
        Me.mousePosX.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosX.Location = New System.Drawing.Point(70, 110)
        Me.mousePosX.MaxLength = 4
        Me.mousePosX.Name = "mousePosX"
        Me.mousePosX.Size = New System.Drawing.Size(39, 22)
        Me.mousePosX.TabIndex = 1657
        Me.mousePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousePosX, "Enter Value for the X Position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar un Valor para el Eje de" & _
        " X.")
        '
        'PlayYourNAssigSndsPanel
        '
        Me.PlayYourNAssigSndsPanel.BackColor = System.Drawing.Color.Black
        Me.PlayYourNAssigSndsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayYourNAssigSndsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.Label328)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.Button2)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.JunkGroupBox36)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.Label326)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.Label311)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.TabControl8)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.PNClosebtn)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.ClearSndAssignListbox)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.SaveSndsPlaylist)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.SoundAssignListBox)
        Me.PlayYourNAssigSndsPanel.Controls.Add(Me.Button45)
        Me.PlayYourNAssigSndsPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PlayYourNAssigSndsPanel.Location = New System.Drawing.Point(0, 25)
        Me.PlayYourNAssigSndsPanel.Name = "PlayYourNAssigSndsPanel"
        Me.PlayYourNAssigSndsPanel.Size = New System.Drawing.Size(0, 603)
        Me.PlayYourNAssigSndsPanel.TabIndex = 1498
        Me.ToolTip2.SetToolTip(Me.PlayYourNAssigSndsPanel, "Play Names Configurations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuraciones de Reproducir Nom" & _
        "bres.")
        Me.PlayYourNAssigSndsPanel.Visible = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label328.Location = New System.Drawing.Point(297, 9)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(263, 20)
        Me.Label328.TabIndex = 1748
        Me.Label328.Text = "Play Names Sound Assign Center"
        Me.ToolTip2.SetToolTip(Me.Label328, "Centro de Asignación de Sonidos.")
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(-2, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(868, 3)
        Me.Button2.TabIndex = 1750
        Me.Button2.UseVisualStyleBackColor = True
        '
        'JunkGroupBox36
        '
        Me.JunkGroupBox36.Location = New System.Drawing.Point(16, 525)
        Me.JunkGroupBox36.Name = "JunkGroupBox36"
        Me.JunkGroupBox36.Size = New System.Drawing.Size(0, 0)
        Me.JunkGroupBox36.TabIndex = 1749
        Me.JunkGroupBox36.TabStop = False
        Me.JunkGroupBox36.Text = "GroupBox36"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label326.Location = New System.Drawing.Point(722, 579)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(115, 13)
        Me.Label326.TabIndex = 1747
        Me.Label326.Text = "Clear Selections Playlist"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label311.Location = New System.Drawing.Point(21, 580)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(112, 13)
        Me.Label311.TabIndex = 1746
        Me.Label311.Text = "Save Selections Playlist"
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage33)
        Me.TabControl8.Controls.Add(Me.TabPage34)
        Me.TabControl8.Controls.Add(Me.TabPage36)
        Me.TabControl8.Controls.Add(Me.TabPage37)
        Me.TabControl8.Controls.Add(Me.TabPage38)
        Me.TabControl8.Controls.Add(Me.TabPage39)
        Me.TabControl8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl8.Location = New System.Drawing.Point(4, 37)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(859, 400)
        Me.TabControl8.TabIndex = 1745
        Me.ToolTip2.SetToolTip(Me.TabControl8, "Play Names Configurations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuraciones de Reproducir Nom" & _
        "bres.")
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.Black
        Me.TabPage33.Controls.Add(Me.HideListBoxsAll)
        Me.TabPage33.Controls.Add(Me.ViewListBoxsAll)
        Me.TabPage33.Controls.Add(Me.HideSelecAfter)
        Me.TabPage33.Controls.Add(Me.Label1219)
        Me.TabPage33.Controls.Add(Me.SelectPlayerToSend)
        Me.TabPage33.Controls.Add(Me.SelectionsCollageChk)
        Me.TabPage33.Controls.Add(Me.Label1217)
        Me.TabPage33.Controls.Add(Me.AssignAtrib1)
        Me.TabPage33.Controls.Add(Me.ListBoxC)
        Me.TabPage33.Controls.Add(Me.ListBoxB)
        Me.TabPage33.Controls.Add(Me.ListBoxD)
        Me.TabPage33.Controls.Add(Me.ListBoxE)
        Me.TabPage33.Controls.Add(Me.ListBoxF)
        Me.TabPage33.Controls.Add(Me.ListBoxG)
        Me.TabPage33.Controls.Add(Me.ListBoxH)
        Me.TabPage33.Controls.Add(Me.ListBoxI)
        Me.TabPage33.Controls.Add(Me.ListBoxJ)
        Me.TabPage33.Controls.Add(Me.ListBoxK)
        Me.TabPage33.Controls.Add(Me.ListBoxL)
        Me.TabPage33.Controls.Add(Me.ListBoxM)
        Me.TabPage33.Controls.Add(Me.ListBoxA)
        Me.TabPage33.Controls.Add(Me.Label1137)
        Me.TabPage33.Controls.Add(Me.PNameS13)
        Me.TabPage33.Controls.Add(Me.Label1138)
        Me.TabPage33.Controls.Add(Me.PNameS12)
        Me.TabPage33.Controls.Add(Me.Label1139)
        Me.TabPage33.Controls.Add(Me.PNameS11)
        Me.TabPage33.Controls.Add(Me.Label1140)
        Me.TabPage33.Controls.Add(Me.PNameS10)
        Me.TabPage33.Controls.Add(Me.AssignName13)
        Me.TabPage33.Controls.Add(Me.Label1141)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor13)
        Me.TabPage33.Controls.Add(Me.Label1142)
        Me.TabPage33.Controls.Add(Me.PNameSTColor13)
        Me.TabPage33.Controls.Add(Me.Label1143)
        Me.TabPage33.Controls.Add(Me.PNameSfnt13)
        Me.TabPage33.Controls.Add(Me.AssignNameChk13)
        Me.TabPage33.Controls.Add(Me.AssignName12)
        Me.TabPage33.Controls.Add(Me.Label1144)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor12)
        Me.TabPage33.Controls.Add(Me.Label1145)
        Me.TabPage33.Controls.Add(Me.PNameSTColor12)
        Me.TabPage33.Controls.Add(Me.Label1146)
        Me.TabPage33.Controls.Add(Me.PNameSfnt12)
        Me.TabPage33.Controls.Add(Me.AssignNameChk12)
        Me.TabPage33.Controls.Add(Me.AssignName11)
        Me.TabPage33.Controls.Add(Me.Label1147)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor11)
        Me.TabPage33.Controls.Add(Me.Label1148)
        Me.TabPage33.Controls.Add(Me.PNameSTColor11)
    End Sub

End Class
