Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart61()
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955316!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label121, 13, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.fotoBox1, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label122, 12, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label727, 11, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label729, 10, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label730, 9, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label731, 8, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label732, 7, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label733, 6, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label734, 4, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS8, 13, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label735, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS7, 12, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label736, 0, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS6, 11, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label737, 4, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS5, 10, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureTransitSaver, 3, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS4, 9, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS3, 8, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PchkActivatebox1, 4, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS2, 7, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.OPTPicBox1, 1, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PlayerFS1, 6, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.actionsPbtn1, 2, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureReprogramBtn, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label78, 3, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.SearchPicBox, 14, 1)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(8, 102)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 3
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel32.TabIndex = 1609
        '
        'Label121
        '
        Me.Label121.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(768, 8)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(10, 11)
        Me.Label121.TabIndex = 1609
        Me.Label121.Text = "8"
        '
        'fotoBox1
        '
        Me.fotoBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.fotoBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.fotoBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fotoBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fotoBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fotoBox1.ForeColor = System.Drawing.Color.White
        Me.fotoBox1.Location = New System.Drawing.Point(146, 31)
        Me.fotoBox1.Name = "fotoBox1"
        Me.fotoBox1.Size = New System.Drawing.Size(85, 21)
        Me.fotoBox1.TabIndex = 1597
        Me.fotoBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.fotoBox1, "Enter Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección a Buscar.")
        '
        'Label122
        '
        Me.Label122.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(732, 8)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(10, 11)
        Me.Label122.TabIndex = 1610
        Me.Label122.Text = "7"
        '
        'Label727
        '
        Me.Label727.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label727.AutoSize = True
        Me.Label727.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.ForeColor = System.Drawing.Color.White
        Me.Label727.Location = New System.Drawing.Point(696, 8)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(10, 11)
        Me.Label727.TabIndex = 1611
        Me.Label727.Text = "6"
        '
        'Label729
        '
        Me.Label729.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label729.AutoSize = True
        Me.Label729.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label729.ForeColor = System.Drawing.Color.White
        Me.Label729.Location = New System.Drawing.Point(660, 8)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(10, 11)
        Me.Label729.TabIndex = 1612
        Me.Label729.Text = "5"
        '
        'Label730
        '
        Me.Label730.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label730.AutoSize = True
        Me.Label730.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.ForeColor = System.Drawing.Color.White
        Me.Label730.Location = New System.Drawing.Point(624, 8)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(10, 11)
        Me.Label730.TabIndex = 1613
        Me.Label730.Text = "4"
        '
        'Label731
        '
        Me.Label731.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label731.AutoSize = True
        Me.Label731.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.ForeColor = System.Drawing.Color.White
        Me.Label731.Location = New System.Drawing.Point(588, 8)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(10, 11)
        Me.Label731.TabIndex = 1614
        Me.Label731.Text = "3"
        '
        'Label732
        '
        Me.Label732.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label732.AutoSize = True
        Me.Label732.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.ForeColor = System.Drawing.Color.White
        Me.Label732.Location = New System.Drawing.Point(552, 8)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(10, 11)
        Me.Label732.TabIndex = 1615
        Me.Label732.Text = "2"
        '
        'Label733
        '
        Me.Label733.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label733.AutoSize = True
        Me.Label733.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.ForeColor = System.Drawing.Color.White
        Me.Label733.Location = New System.Drawing.Point(516, 8)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(10, 11)
        Me.Label733.TabIndex = 1616
        Me.Label733.Text = "1"
        '
        'Label734
        '
        Me.Label734.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label734.AutoSize = True
        Me.Label734.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label734.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label734.Location = New System.Drawing.Point(376, 7)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(78, 13)
        Me.Label734.TabIndex = 1609
        Me.Label734.Text = "Picture Screen:"
        '
        'PlayerFS8
        '
        Me.PlayerFS8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS8.AutoSize = True
        Me.PlayerFS8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS8.ForeColor = System.Drawing.Color.White
        Me.PlayerFS8.Location = New System.Drawing.Point(767, 35)
        Me.PlayerFS8.Name = "PlayerFS8"
        Me.PlayerFS8.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS8.TabIndex = 1587
        Me.ToolTip2.SetToolTip(Me.PlayerFS8, "Click to Select Screen 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 8.")
        Me.PlayerFS8.UseVisualStyleBackColor = True
        '
        'Label735
        '
        Me.Label735.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label735.AutoSize = True
        Me.Label735.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label735.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label735.Location = New System.Drawing.Point(4, 34)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(80, 13)
        Me.Label735.TabIndex = 1568
        Me.Label735.Text = "Search Picture I"
        '
        'PlayerFS7
        '
        Me.PlayerFS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS7.AutoSize = True
        Me.PlayerFS7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS7.ForeColor = System.Drawing.Color.White
        Me.PlayerFS7.Location = New System.Drawing.Point(731, 35)
        Me.PlayerFS7.Name = "PlayerFS7"
        Me.PlayerFS7.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS7.TabIndex = 1586
        Me.ToolTip2.SetToolTip(Me.PlayerFS7, "Click to Select Screen 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 7.")
        Me.PlayerFS7.UseVisualStyleBackColor = True
        '
        'Label736
        '
        Me.Label736.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label736.AutoSize = True
        Me.Label736.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label736.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.ForeColor = System.Drawing.Color.White
        Me.Label736.Location = New System.Drawing.Point(4, 62)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(86, 13)
        Me.Label736.TabIndex = 1569
        Me.Label736.Text = "Function Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PlayerFS6
        '
        Me.PlayerFS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS6.AutoSize = True
        Me.PlayerFS6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS6.ForeColor = System.Drawing.Color.White
        Me.PlayerFS6.Location = New System.Drawing.Point(695, 35)
        Me.PlayerFS6.Name = "PlayerFS6"
        Me.PlayerFS6.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS6.TabIndex = 1585
        Me.ToolTip2.SetToolTip(Me.PlayerFS6, "Click to Select Screen 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 6.")
        Me.PlayerFS6.UseVisualStyleBackColor = True
        '
        'Label737
        '
        Me.Label737.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label737.AutoSize = True
        Me.Label737.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label737.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label737.Location = New System.Drawing.Point(378, 34)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(73, 13)
        Me.Label737.TabIndex = 1547
        Me.Label737.Text = "Select Screen:"
        '
        'PlayerFS5
        '
        Me.PlayerFS5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS5.AutoSize = True
        Me.PlayerFS5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS5.ForeColor = System.Drawing.Color.White
        Me.PlayerFS5.Location = New System.Drawing.Point(659, 35)
        Me.PlayerFS5.Name = "PlayerFS5"
        Me.PlayerFS5.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS5.TabIndex = 1584
        Me.ToolTip2.SetToolTip(Me.PlayerFS5, "Click to Select Screen 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 5.")
        Me.PlayerFS5.UseVisualStyleBackColor = True
        '
        'PictureTransitSaver
        '
        Me.PictureTransitSaver.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureTransitSaver.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureTransitSaver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureTransitSaver.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PictureTransitSaver.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureTransitSaver.Location = New System.Drawing.Point(275, MOUSEEVENTF_MIDDLEDOWN)
        Me.PictureTransitSaver.Name = "PictureTransitSaver"
        Me.PictureTransitSaver.Size = New System.Drawing.Size(83, 18)
        Me.PictureTransitSaver.TabIndex = 1504
        Me.PictureTransitSaver.Text = "Search Result"
        Me.ToolTip2.SetToolTip(Me.PictureTransitSaver, "Selección Encontrada.")
        '
        'PlayerFS4
        '
        Me.PlayerFS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS4.AutoSize = True
        Me.PlayerFS4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS4.ForeColor = System.Drawing.Color.White
        Me.PlayerFS4.Location = New System.Drawing.Point(623, 35)
        Me.PlayerFS4.Name = "PlayerFS4"
        Me.PlayerFS4.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS4.TabIndex = 1583
        Me.ToolTip2.SetToolTip(Me.PlayerFS4, "Click to Select Screen 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 4.")
        Me.PlayerFS4.UseVisualStyleBackColor = True
        '
        'PlayerFS3
        '
        Me.PlayerFS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS3.AutoSize = True
        Me.PlayerFS3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS3.ForeColor = System.Drawing.Color.White
        Me.PlayerFS3.Location = New System.Drawing.Point(587, 35)
        Me.PlayerFS3.Name = "PlayerFS3"
        Me.PlayerFS3.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS3.TabIndex = 1582
        Me.ToolTip2.SetToolTip(Me.PlayerFS3, "Click to Select Screen 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 3.")
        Me.PlayerFS3.UseVisualStyleBackColor = True
        '
        'PchkActivatebox1
        '
        Me.PchkActivatebox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PchkActivatebox1.AutoSize = True
        Me.PchkActivatebox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PchkActivatebox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PchkActivatebox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PchkActivatebox1.ForeColor = System.Drawing.Color.White
        Me.PchkActivatebox1.Location = New System.Drawing.Point(366, 60)
        Me.PchkActivatebox1.Name = "PchkActivatebox1"
        Me.PchkActivatebox1.Size = New System.Drawing.Size(98, 17)
        Me.PchkActivatebox1.TabIndex = 1452
        Me.PchkActivatebox1.Text = "Activate Funtion"
        Me.ToolTip2.SetToolTip(Me.PchkActivatebox1, "Activar Función." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PchkActivatebox1.UseVisualStyleBackColor = True
        '
        'PlayerFS2
        '
        Me.PlayerFS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS2.AutoSize = True
        Me.PlayerFS2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS2.ForeColor = System.Drawing.Color.White
        Me.PlayerFS2.Location = New System.Drawing.Point(551, 35)
        Me.PlayerFS2.Name = "PlayerFS2"
        Me.PlayerFS2.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS2.TabIndex = 1581
        Me.ToolTip2.SetToolTip(Me.PlayerFS2, "Click to Select Screen 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 2.")
        Me.PlayerFS2.UseVisualStyleBackColor = True
        '
        'OPTPicBox1
        '
        Me.OPTPicBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTPicBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTPicBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTPicBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTPicBox1.Location = New System.Drawing.Point(179, 60)
        Me.OPTPicBox1.MaxLength = 2
        Me.OPTPicBox1.Name = "OPTPicBox1"
        Me.OPTPicBox1.Size = New System.Drawing.Size(19, 18)
        Me.OPTPicBox1.TabIndex = 1455
        Me.OPTPicBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTPicBox1, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción.")
        '
        'PlayerFS1
        '
        Me.PlayerFS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerFS1.AutoSize = True
        Me.PlayerFS1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerFS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerFS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerFS1.ForeColor = System.Drawing.Color.White
        Me.PlayerFS1.Location = New System.Drawing.Point(515, 35)
        Me.PlayerFS1.Name = "PlayerFS1"
        Me.PlayerFS1.Size = New System.Drawing.Size(12, 11)
        Me.PlayerFS1.TabIndex = 1580
        Me.ToolTip2.SetToolTip(Me.PlayerFS1, "Click to Select Screen 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar la Pantal" & _
                "la 1.")
        Me.PlayerFS1.UseVisualStyleBackColor = True
        '
        'actionsPbtn1
        '
        Me.actionsPbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsPbtn1.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsPbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsPbtn1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsPbtn1.Image = My.Resources.Resources.bullet_add_1
        Me.actionsPbtn1.Location = New System.Drawing.Point(243, 60)
        Me.actionsPbtn1.Name = "actionsPbtn1"
        Me.actionsPbtn1.Size = New System.Drawing.Size(18, 18)
        Me.actionsPbtn1.TabIndex = 1482
        Me.ToolTip2.SetToolTip(Me.actionsPbtn1, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsPbtn1.UseVisualStyleBackColor = False
        '
        'PictureReprogramBtn
        '
        Me.PictureReprogramBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureReprogramBtn.BackColor = System.Drawing.Color.Black
        Me.PictureReprogramBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureReprogramBtn.Image = My.Resources.Resources.magnifier
        Me.PictureReprogramBtn.Location = New System.Drawing.Point(243, MOUSEEVENTF_MIDDLEDOWN)
        Me.PictureReprogramBtn.Name = "PictureReprogramBtn"
        Me.PictureReprogramBtn.Size = New System.Drawing.Size(18, 18)
        Me.PictureReprogramBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureReprogramBtn.TabIndex = 1523
        Me.PictureReprogramBtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureReprogramBtn, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda.")
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(276, 7)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(81, 13)
        Me.Label78.TabIndex = 1617
        Me.Label78.Text = "Found Selection"
        '
        'SearchPicBox
        '
        Me.SearchPicBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPicBox.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.SearchPicBox.Location = New System.Drawing.Point(795, 31)
        Me.SearchPicBox.Name = "SearchPicBox"
        Me.SearchPicBox.Size = New System.Drawing.Size(34, 20)
        Me.SearchPicBox.TabIndex = 1618
        Me.SearchPicBox.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SearchPicBox, "Searched Picture Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avance de la fotografía Buscada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FunctionsSchedule2
        '
        Me.FunctionsSchedule2.BackColor = System.Drawing.Color.Black
        Me.FunctionsSchedule2.Controls.Add(Me.Label1284)
        Me.FunctionsSchedule2.Controls.Add(Me.CurrentFotoDisplaying2)
        Me.FunctionsSchedule2.Controls.Add(Me.Label147)
        Me.FunctionsSchedule2.Controls.Add(Me.CurrentIndex2)
        Me.FunctionsSchedule2.Controls.Add(Me.TableLayoutPanel31)
        Me.FunctionsSchedule2.Controls.Add(Me.TableLayoutPanel30)
        Me.FunctionsSchedule2.Controls.Add(Me.TableLayoutPanel29)
        Me.FunctionsSchedule2.ForeColor = System.Drawing.Color.White
        Me.FunctionsSchedule2.Location = New System.Drawing.Point(4, 22)
        Me.FunctionsSchedule2.Name = "FunctionsSchedule2"
        Me.FunctionsSchedule2.Padding = New System.Windows.Forms.Padding(3)
        Me.FunctionsSchedule2.Size = New System.Drawing.Size(850, 328)
        Me.FunctionsSchedule2.TabIndex = 1
        Me.FunctionsSchedule2.Text = "Selections - Picture - Index Actions II"
        '
        'Label1284
        '
        Me.Label1284.AutoSize = True
        Me.Label1284.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1284.Location = New System.Drawing.Point(9, 297)
        Me.Label1284.Name = "Label1284"
        Me.Label1284.Size = New System.Drawing.Size(133, 13)
        Me.Label1284.TabIndex = 1618
        Me.Label1284.Text = "Current Picture Displaying:"
        '
        'CurrentFotoDisplaying2
        '
        Me.CurrentFotoDisplaying2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CurrentFotoDisplaying2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentFotoDisplaying2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentFotoDisplaying2.Location = New System.Drawing.Point(149, 296)
        Me.CurrentFotoDisplaying2.Name = "CurrentFotoDisplaying2"
        Me.CurrentFotoDisplaying2.ReadOnly = True
        Me.CurrentFotoDisplaying2.Size = New System.Drawing.Size(458, 18)
        Me.CurrentFotoDisplaying2.TabIndex = 1617
        Me.ToolTip2.SetToolTip(Me.CurrentFotoDisplaying2, "Fotografía en la Vista al Momento.")
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(616, 298)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(119, 13)
        Me.Label147.TabIndex = 1616
        Me.Label147.Text = "Current Selection Index:"
        '
        'CurrentIndex2
        '
        Me.CurrentIndex2.BackColor = System.Drawing.SystemColors.Info
        Me.CurrentIndex2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentIndex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentIndex2.Location = New System.Drawing.Point(740, 295)
        Me.CurrentIndex2.Name = "CurrentIndex2"
        Me.CurrentIndex2.Size = New System.Drawing.Size(100, 20)
        Me.CurrentIndex2.TabIndex = 1612
        Me.CurrentIndex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel31.ColumnCount = 15
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.90783!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.79004!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.79004!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.955643!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label97, 13, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label109, 12, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label120, 11, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label715, 10, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label716, 9, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS8b, 13, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label718, 8, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS7b, 12, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label719, 7, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS6b, 11, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label720, 6, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS5b, 10, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label721, 4, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS4b, 9, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label724, 4, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS3b, 8, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label728, 0, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS2b, 7, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label95, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.PlayerIS1b, 6, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.IndexTransitSaver2, 3, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.IndexReprogramBtn2, 2, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.IndexChkActivateBox2, 4, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.actionsIbtn2, 2, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.OPTIndexBox2, 1, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.indexBox2, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label564, 3, 0)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 3
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(833, 84)
        Me.TableLayoutPanel31.TabIndex = 1610
        '
        'Label97
        '
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(768, 8)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(10, 11)
        Me.Label97.TabIndex = 1609
        Me.Label97.Text = "8"
        '
        'Label109
        '
        Me.Label109.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(732, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(10, 11)
        Me.Label109.TabIndex = 1610
        Me.Label109.Text = "7"
        '
        'Label120
        '
        Me.Label120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(696, 8)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(10, 11)
        Me.Label120.TabIndex = 1611
        Me.Label120.Text = "6"
        '
        'Label715
        '
        Me.Label715.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label715.AutoSize = True
        Me.Label715.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label715.ForeColor = System.Drawing.Color.White
        Me.Label715.Location = New System.Drawing.Point(660, 8)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(10, 11)
        Me.Label715.TabIndex = 1612
        Me.Label715.Text = "5"
        '
        'Label716
        '
        Me.Label716.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label716.AutoSize = True
        Me.Label716.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label716.ForeColor = System.Drawing.Color.White
        Me.Label716.Location = New System.Drawing.Point(624, 8)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(10, 11)
        Me.Label716.TabIndex = 1613
        Me.Label716.Text = "4"
        '
        'PlayerIS8b
        '
        Me.PlayerIS8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS8b.AutoSize = True
        Me.PlayerIS8b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS8b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS8b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS8b.Location = New System.Drawing.Point(767, 35)
        Me.PlayerIS8b.Name = "PlayerIS8b"
        Me.PlayerIS8b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS8b.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PlayerIS8b, "Click to Select Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS8b.UseVisualStyleBackColor = True
        '
        'Label718
        '
        Me.Label718.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label718.AutoSize = True
        Me.Label718.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.ForeColor = System.Drawing.Color.White
        Me.Label718.Location = New System.Drawing.Point(588, 8)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(10, 11)
        Me.Label718.TabIndex = 1614
        Me.Label718.Text = "3"
        '
        'PlayerIS7b
        '
        Me.PlayerIS7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS7b.AutoSize = True
        Me.PlayerIS7b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS7b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS7b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS7b.Location = New System.Drawing.Point(731, 35)
        Me.PlayerIS7b.Name = "PlayerIS7b"
        Me.PlayerIS7b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS7b.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.PlayerIS7b, "Click to Select Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS7b.UseVisualStyleBackColor = True
        '
        'Label719
        '
        Me.Label719.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label719.AutoSize = True
        Me.Label719.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label719.ForeColor = System.Drawing.Color.White
        Me.Label719.Location = New System.Drawing.Point(552, 8)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(10, 11)
        Me.Label719.TabIndex = 1615
        Me.Label719.Text = "2"
        '
        'PlayerIS6b
        '
        Me.PlayerIS6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS6b.AutoSize = True
        Me.PlayerIS6b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS6b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS6b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS6b.Location = New System.Drawing.Point(695, 35)
        Me.PlayerIS6b.Name = "PlayerIS6b"
        Me.PlayerIS6b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS6b.TabIndex = 1595
        Me.ToolTip2.SetToolTip(Me.PlayerIS6b, "Click to Select Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS6b.UseVisualStyleBackColor = True
        '
        'Label720
        '
        Me.Label720.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label720.AutoSize = True
        Me.Label720.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label720.ForeColor = System.Drawing.Color.White
        Me.Label720.Location = New System.Drawing.Point(516, 8)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(10, 11)
        Me.Label720.TabIndex = 1616
        Me.Label720.Text = "1"
        '
        'PlayerIS5b
        '
        Me.PlayerIS5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS5b.AutoSize = True
        Me.PlayerIS5b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS5b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS5b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS5b.Location = New System.Drawing.Point(659, 35)
        Me.PlayerIS5b.Name = "PlayerIS5b"
        Me.PlayerIS5b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS5b.TabIndex = 1594
        Me.ToolTip2.SetToolTip(Me.PlayerIS5b, "Click to Select Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS5b.UseVisualStyleBackColor = True
        '
        'Label721
        '
        Me.Label721.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label721.AutoSize = True
        Me.Label721.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label721.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label721.Location = New System.Drawing.Point(392, 7)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(45, 13)
        Me.Label721.TabIndex = 1609
        Me.Label721.Text = "Players:"
        '
        'PlayerIS4b
        '
        Me.PlayerIS4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS4b.AutoSize = True
        Me.PlayerIS4b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS4b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS4b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS4b.Location = New System.Drawing.Point(623, 35)
        Me.PlayerIS4b.Name = "PlayerIS4b"
        Me.PlayerIS4b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS4b.TabIndex = 1593
        Me.ToolTip2.SetToolTip(Me.PlayerIS4b, "Click to Select Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS4b.UseVisualStyleBackColor = True
        '
        'Label724
        '
        Me.Label724.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label724.AutoSize = True
        Me.Label724.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label724.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label724.Location = New System.Drawing.Point(379, 34)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(71, 13)
        Me.Label724.TabIndex = 1547
        Me.Label724.Text = "Select Player:"
        '
        'PlayerIS3b
        '
        Me.PlayerIS3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS3b.AutoSize = True
        Me.PlayerIS3b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS3b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS3b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS3b.Location = New System.Drawing.Point(587, 35)
        Me.PlayerIS3b.Name = "PlayerIS3b"
        Me.PlayerIS3b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS3b.TabIndex = 1592
        Me.ToolTip2.SetToolTip(Me.PlayerIS3b, "Click to Select Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS3b.UseVisualStyleBackColor = True
        '
        'Label728
        '
        Me.Label728.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label728.AutoSize = True
        Me.Label728.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label728.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.ForeColor = System.Drawing.Color.White
        Me.Label728.Location = New System.Drawing.Point(4, 62)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(86, 13)
        Me.Label728.TabIndex = 1565
        Me.Label728.Text = "Function Actions:"
        '
        'PlayerIS2b
        '
        Me.PlayerIS2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS2b.AutoSize = True
        Me.PlayerIS2b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS2b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS2b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS2b.Location = New System.Drawing.Point(551, 35)
        Me.PlayerIS2b.Name = "PlayerIS2b"
        Me.PlayerIS2b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS2b.TabIndex = 1591
        Me.ToolTip2.SetToolTip(Me.PlayerIS2b, "Click to Select Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS2b.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label95.AutoSize = True
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label95.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label95.Location = New System.Drawing.Point(4, 34)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(75, 13)
        Me.Label95.TabIndex = 1557
        Me.Label95.Text = "Index search II"
        '
        'PlayerIS1b
        '
        Me.PlayerIS1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerIS1b.AutoSize = True
        Me.PlayerIS1b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerIS1b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayerIS1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerIS1b.ForeColor = System.Drawing.Color.White
        Me.PlayerIS1b.Location = New System.Drawing.Point(515, 35)
        Me.PlayerIS1b.Name = "PlayerIS1b"
        Me.PlayerIS1b.Size = New System.Drawing.Size(12, 11)
        Me.PlayerIS1b.TabIndex = 1590
        Me.ToolTip2.SetToolTip(Me.PlayerIS1b, "Click to Select Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar el Reprodu" & _
                "ctor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerIS1b.UseVisualStyleBackColor = True
        '
        'IndexTransitSaver2
        '
        Me.IndexTransitSaver2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexTransitSaver2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.IndexTransitSaver2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IndexTransitSaver2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndexTransitSaver2.Location = New System.Drawing.Point(275, MOUSEEVENTF_MIDDLEDOWN)
        Me.IndexTransitSaver2.Name = "IndexTransitSaver2"
        Me.IndexTransitSaver2.Size = New System.Drawing.Size(83, 18)
        Me.IndexTransitSaver2.TabIndex = 1516
        '
        'IndexReprogramBtn2
        '
        Me.IndexReprogramBtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexReprogramBtn2.BackColor = System.Drawing.Color.Black
        Me.IndexReprogramBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IndexReprogramBtn2.Image = My.Resources.Resources.find
        Me.IndexReprogramBtn2.Location = New System.Drawing.Point(243, MOUSEEVENTF_MIDDLEDOWN)
        Me.IndexReprogramBtn2.Name = "IndexReprogramBtn2"
        Me.IndexReprogramBtn2.Size = New System.Drawing.Size(18, 18)
        Me.IndexReprogramBtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IndexReprogramBtn2.TabIndex = 1552
        Me.IndexReprogramBtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.IndexReprogramBtn2, "Program Your Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar su Búsqueda.")
        '
        'IndexChkActivateBox2
        '
        Me.IndexChkActivateBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IndexChkActivateBox2.AutoSize = True
        Me.IndexChkActivateBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.IndexChkActivateBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndexChkActivateBox2.ForeColor = System.Drawing.Color.White
        Me.IndexChkActivateBox2.Location = New System.Drawing.Point(366, 60)
        Me.IndexChkActivateBox2.Name = "IndexChkActivateBox2"
        Me.IndexChkActivateBox2.Size = New System.Drawing.Size(98, 17)
        Me.IndexChkActivateBox2.TabIndex = 1513
        Me.IndexChkActivateBox2.Text = "Activate Funtion"
        Me.ToolTip2.SetToolTip(Me.IndexChkActivateBox2, "Activar Función.")
        Me.IndexChkActivateBox2.UseVisualStyleBackColor = True
        '
        'actionsIbtn2
        '
        Me.actionsIbtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsIbtn2.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsIbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsIbtn2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsIbtn2.Image = My.Resources.Resources.bullet_add_1
        Me.actionsIbtn2.Location = New System.Drawing.Point(243, 60)
        Me.actionsIbtn2.Name = "actionsIbtn2"
        Me.actionsIbtn2.Size = New System.Drawing.Size(18, 18)
        Me.actionsIbtn2.TabIndex = 1559
        Me.ToolTip2.SetToolTip(Me.actionsIbtn2, "Action Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones en Acciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.actionsIbtn2.UseVisualStyleBackColor = False
        '
        'OPTIndexBox2
        '
        Me.OPTIndexBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTIndexBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPTIndexBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OPTIndexBox2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTIndexBox2.Location = New System.Drawing.Point(179, 60)
        Me.OPTIndexBox2.MaxLength = 2
        Me.OPTIndexBox2.Name = "OPTIndexBox2"
        Me.OPTIndexBox2.Size = New System.Drawing.Size(19, 18)
        Me.OPTIndexBox2.TabIndex = 1558
        Me.OPTIndexBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTIndexBox2, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'indexBox2
        '
        Me.indexBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexBox2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.indexBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.indexBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.indexBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indexBox2.Location = New System.Drawing.Point(146, 31)
        Me.indexBox2.Name = "indexBox2"
        Me.indexBox2.Size = New System.Drawing.Size(85, 21)
        Me.indexBox2.TabIndex = 1556
        '
        'Label564
        '
        Me.Label564.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label564.AutoSize = True
        Me.Label564.Location = New System.Drawing.Point(276, 7)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(81, 13)
        Me.Label564.TabIndex = 1617
        Me.Label564.Text = "Found Selection"
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel30.ColumnCount = 6
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.14993!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11354!))
        End Sub

End Class
