Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'PicReduc8
        '
        Me.PicReduc8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc8.FlatAppearance.BorderSize = 0
        Me.PicReduc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc8.Image = My.Resources.Resources.arrow_left
        Me.PicReduc8.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc8.Name = "PicReduc8"
        Me.PicReduc8.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc8.TabIndex = 1668
        Me.ToolTip2.SetToolTip(Me.PicReduc8, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de "& _ 
                "los Cuadros de las Fotografías.")
        Me.PicReduc8.UseVisualStyleBackColor = True
        '
        'PicBoxNormal8
        '
        Me.PicBoxNormal8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal8.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal8.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal8.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal8.Name = "PicBoxNormal8"
        Me.PicBoxNormal8.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal8.TabIndex = 1667
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal8, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Control" & _ 
                "es de los Cuadros de las Fotografías.")
        Me.PicBoxNormal8.UseVisualStyleBackColor = True
        Me.PicBoxNormal8.Visible = False
        '
        'JunkStuffGroupBox
        '
        Me.JunkStuffGroupBox.Controls.Add(Me.NL1)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL2)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL3)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL26)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF8b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL4)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs8)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF7b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL5)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL25)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF6b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL6)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL7)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs7)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF5b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL24)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL8)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL9)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF4b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL23)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL10)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs6)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL11)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL22)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF3b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL12)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs5)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSF2b)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL13)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL19)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL21)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL20)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL14)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs4)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL15)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL16)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL17)
        Me.JunkStuffGroupBox.Controls.Add(Me.NL18)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs3)
        Me.JunkStuffGroupBox.Controls.Add(Me.PlayerSs2)
        Me.JunkStuffGroupBox.Location = New System.Drawing.Point(3, 61)
        Me.JunkStuffGroupBox.Name = "JunkStuffGroupBox"
        Me.JunkStuffGroupBox.Size = New System.Drawing.Size(0, 0)
        Me.JunkStuffGroupBox.TabIndex = 1666
        Me.JunkStuffGroupBox.TabStop = False
        Me.JunkStuffGroupBox.Text = "GroupBox1"
        '
        'NL1
        '
        Me.NL1.AutoSize = True
        Me.NL1.BackColor = System.Drawing.Color.Transparent
        Me.NL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL1.Location = New System.Drawing.Point(6, 15)
        Me.NL1.Name = "NL1"
        Me.NL1.Size = New System.Drawing.Size(15, 15)
        Me.NL1.TabIndex = 1567
        Me.NL1.Text = "a"
        Me.NL1.Visible = False
        '
        'NL2
        '
        Me.NL2.AutoSize = True
        Me.NL2.BackColor = System.Drawing.Color.Transparent
        Me.NL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL2.Location = New System.Drawing.Point(29, 17)
        Me.NL2.Name = "NL2"
        Me.NL2.Size = New System.Drawing.Size(15, 15)
        Me.NL2.TabIndex = 1568
        Me.NL2.Text = "b"
        Me.NL2.Visible = False
        '
        'NL3
        '
        Me.NL3.AutoSize = True
        Me.NL3.BackColor = System.Drawing.Color.Transparent
        Me.NL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL3.Location = New System.Drawing.Point(51, 18)
        Me.NL3.Name = "NL3"
        Me.NL3.Size = New System.Drawing.Size(15, 15)
        Me.NL3.TabIndex = 1569
        Me.NL3.Text = "c"
        Me.NL3.Visible = False
        '
        'NL26
        '
        Me.NL26.AutoSize = True
        Me.NL26.BackColor = System.Drawing.Color.Transparent
        Me.NL26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL26.Location = New System.Drawing.Point(531, 19)
        Me.NL26.Name = "NL26"
        Me.NL26.Size = New System.Drawing.Size(14, 15)
        Me.NL26.TabIndex = 1592
        Me.NL26.Text = "z"
        Me.NL26.Visible = False
        '
        'PlayerSF8b
        '
        Me.PlayerSF8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF8b.AutoSize = True
        Me.PlayerSF8b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF8b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF8b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF8b.Location = New System.Drawing.Point(260, 12)
        Me.PlayerSF8b.Name = "PlayerSF8b"
        Me.PlayerSF8b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF8b.TabIndex = 1587
        Me.PlayerSF8b.UseVisualStyleBackColor = True
        Me.PlayerSF8b.Visible = False
        '
        'NL4
        '
        Me.NL4.AutoSize = True
        Me.NL4.BackColor = System.Drawing.Color.Transparent
        Me.NL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL4.Location = New System.Drawing.Point(70, 19)
        Me.NL4.Name = "NL4"
        Me.NL4.Size = New System.Drawing.Size(15, 15)
        Me.NL4.TabIndex = 1572
        Me.NL4.Text = "d"
        Me.NL4.Visible = False
        '
        'PlayerSs8
        '
        Me.PlayerSs8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs8.AutoSize = True
        Me.PlayerSs8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs8.Enabled = False
        Me.PlayerSs8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs8.ForeColor = System.Drawing.Color.White
        Me.PlayerSs8.Location = New System.Drawing.Point(329, 7)
        Me.PlayerSs8.Name = "PlayerSs8"
        Me.PlayerSs8.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs8.TabIndex = 1579
        Me.ToolTip2.SetToolTip(Me.PlayerSs8, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs8.UseVisualStyleBackColor = True
        Me.PlayerSs8.Visible = False
        '
        'PlayerSF7b
        '
        Me.PlayerSF7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF7b.AutoSize = True
        Me.PlayerSF7b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF7b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF7b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF7b.Location = New System.Drawing.Point(304, 0)
        Me.PlayerSF7b.Name = "PlayerSF7b"
        Me.PlayerSF7b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF7b.TabIndex = 1586
        Me.PlayerSF7b.UseVisualStyleBackColor = True
        Me.PlayerSF7b.Visible = False
        '
        'NL5
        '
        Me.NL5.AutoSize = True
        Me.NL5.BackColor = System.Drawing.Color.Transparent
        Me.NL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL5.Location = New System.Drawing.Point(89, 18)
        Me.NL5.Name = "NL5"
        Me.NL5.Size = New System.Drawing.Size(15, 15)
        Me.NL5.TabIndex = 1571
        Me.NL5.Text = "e"
        Me.NL5.Visible = False
        '
        'NL25
        '
        Me.NL25.AutoSize = True
        Me.NL25.BackColor = System.Drawing.Color.Transparent
        Me.NL25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL25.Location = New System.Drawing.Point(513, 17)
        Me.NL25.Name = "NL25"
        Me.NL25.Size = New System.Drawing.Size(14, 15)
        Me.NL25.TabIndex = 1591
        Me.NL25.Text = "y"
        Me.NL25.Visible = False
        '
        'PlayerSF6b
        '
        Me.PlayerSF6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF6b.AutoSize = True
        Me.PlayerSF6b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF6b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF6b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF6b.Location = New System.Drawing.Point(336, 10)
        Me.PlayerSF6b.Name = "PlayerSF6b"
        Me.PlayerSF6b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF6b.TabIndex = 1585
        Me.PlayerSF6b.UseVisualStyleBackColor = True
        Me.PlayerSF6b.Visible = False
        '
        'NL6
        '
        Me.NL6.AutoSize = True
        Me.NL6.BackColor = System.Drawing.Color.Transparent
        Me.NL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL6.Location = New System.Drawing.Point(106, 19)
        Me.NL6.Name = "NL6"
        Me.NL6.Size = New System.Drawing.Size(12, 15)
        Me.NL6.TabIndex = 1570
        Me.NL6.Text = "f"
        Me.NL6.Visible = False
        '
        'NL7
        '
        Me.NL7.AutoSize = True
        Me.NL7.BackColor = System.Drawing.Color.Transparent
        Me.NL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL7.Location = New System.Drawing.Point(125, 18)
        Me.NL7.Name = "NL7"
        Me.NL7.Size = New System.Drawing.Size(15, 15)
        Me.NL7.TabIndex = 1573
        Me.NL7.Text = "g"
        Me.NL7.Visible = False
        '
        'PlayerSs7
        '
        Me.PlayerSs7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs7.AutoSize = True
        Me.PlayerSs7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs7.Enabled = False
        Me.PlayerSs7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs7.ForeColor = System.Drawing.Color.White
        Me.PlayerSs7.Location = New System.Drawing.Point(279, 10)
        Me.PlayerSs7.Name = "PlayerSs7"
        Me.PlayerSs7.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs7.TabIndex = 1578
        Me.ToolTip2.SetToolTip(Me.PlayerSs7, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs7.UseVisualStyleBackColor = True
        Me.PlayerSs7.Visible = False
        '
        'PlayerSF5b
        '
        Me.PlayerSF5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF5b.AutoSize = True
        Me.PlayerSF5b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF5b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF5b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF5b.Location = New System.Drawing.Point(289, 2)
        Me.PlayerSF5b.Name = "PlayerSF5b"
        Me.PlayerSF5b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF5b.TabIndex = 1584
        Me.PlayerSF5b.UseVisualStyleBackColor = True
        Me.PlayerSF5b.Visible = False
        '
        'NL24
        '
        Me.NL24.AutoSize = True
        Me.NL24.BackColor = System.Drawing.Color.Transparent
        Me.NL24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL24.Location = New System.Drawing.Point(495, 15)
        Me.NL24.Name = "NL24"
        Me.NL24.Size = New System.Drawing.Size(14, 15)
        Me.NL24.TabIndex = 1590
        Me.NL24.Text = "x"
        Me.NL24.Visible = False
        '
        'NL8
        '
        Me.NL8.AutoSize = True
        Me.NL8.BackColor = System.Drawing.Color.Transparent
        Me.NL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL8.Location = New System.Drawing.Point(147, 18)
        Me.NL8.Name = "NL8"
        Me.NL8.Size = New System.Drawing.Size(15, 15)
        Me.NL8.TabIndex = 1574
        Me.NL8.Text = "h"
        Me.NL8.Visible = False
        '
        'NL9
        '
        Me.NL9.AutoSize = True
        Me.NL9.BackColor = System.Drawing.Color.Transparent
        Me.NL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL9.Location = New System.Drawing.Point(168, 21)
        Me.NL9.Name = "NL9"
        Me.NL9.Size = New System.Drawing.Size(11, 15)
        Me.NL9.TabIndex = 1575
        Me.NL9.Text = "i"
        Me.NL9.Visible = False
        '
        'PlayerSF4b
        '
        Me.PlayerSF4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF4b.AutoSize = True
        Me.PlayerSF4b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF4b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF4b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF4b.Location = New System.Drawing.Point(274, 2)
        Me.PlayerSF4b.Name = "PlayerSF4b"
        Me.PlayerSF4b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF4b.TabIndex = 1583
        Me.PlayerSF4b.UseVisualStyleBackColor = True
        Me.PlayerSF4b.Visible = False
        '
        'NL23
        '
        Me.NL23.AutoSize = True
        Me.NL23.BackColor = System.Drawing.Color.Transparent
        Me.NL23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL23.Location = New System.Drawing.Point(473, 17)
        Me.NL23.Name = "NL23"
        Me.NL23.Size = New System.Drawing.Size(17, 15)
        Me.NL23.TabIndex = 1589
        Me.NL23.Text = "w"
        Me.NL23.Visible = False
        '
        'NL10
        '
        Me.NL10.AutoSize = True
        Me.NL10.BackColor = System.Drawing.Color.Transparent
        Me.NL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL10.Location = New System.Drawing.Point(189, 20)
        Me.NL10.Name = "NL10"
        Me.NL10.Size = New System.Drawing.Size(11, 15)
        Me.NL10.TabIndex = 1576
        Me.NL10.Text = "j"
        Me.NL10.Visible = False
        '
        'PlayerSs6
        '
        Me.PlayerSs6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs6.AutoSize = True
        Me.PlayerSs6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs6.Enabled = False
        Me.PlayerSs6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs6.ForeColor = System.Drawing.Color.White
        Me.PlayerSs6.Location = New System.Drawing.Point(261, 5)
        Me.PlayerSs6.Name = "PlayerSs6"
        Me.PlayerSs6.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs6.TabIndex = 1577
        Me.ToolTip2.SetToolTip(Me.PlayerSs6, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs6.UseVisualStyleBackColor = True
        Me.PlayerSs6.Visible = False
        '
        'NL11
        '
        Me.NL11.AutoSize = True
        Me.NL11.BackColor = System.Drawing.Color.Transparent
        Me.NL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL11.Location = New System.Drawing.Point(210, 20)
        Me.NL11.Name = "NL11"
        Me.NL11.Size = New System.Drawing.Size(15, 15)
        Me.NL11.TabIndex = 1577
        Me.NL11.Text = "k"
        Me.NL11.Visible = False
        '
        'NL22
        '
        Me.NL22.AutoSize = True
        Me.NL22.BackColor = System.Drawing.Color.Transparent
        Me.NL22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL22.Location = New System.Drawing.Point(455, 14)
        Me.NL22.Name = "NL22"
        Me.NL22.Size = New System.Drawing.Size(15, 15)
        Me.NL22.TabIndex = 1588
        Me.NL22.Text = "v"
        Me.NL22.Visible = False
        '
        'PlayerSF3b
        '
        Me.PlayerSF3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF3b.AutoSize = True
        Me.PlayerSF3b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF3b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF3b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF3b.Location = New System.Drawing.Point(312, 8)
        Me.PlayerSF3b.Name = "PlayerSF3b"
        Me.PlayerSF3b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF3b.TabIndex = 1582
        Me.PlayerSF3b.UseVisualStyleBackColor = True
        Me.PlayerSF3b.Visible = False
        '
        'NL12
        '
        Me.NL12.AutoSize = True
        Me.NL12.BackColor = System.Drawing.Color.Transparent
        Me.NL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL12.Location = New System.Drawing.Point(236, 19)
        Me.NL12.Name = "NL12"
        Me.NL12.Size = New System.Drawing.Size(11, 15)
        Me.NL12.TabIndex = 1578
        Me.NL12.Text = "l"
        Me.NL12.Visible = False
        '
        'PlayerSs5
        '
        Me.PlayerSs5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs5.AutoSize = True
        Me.PlayerSs5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs5.Enabled = False
        Me.PlayerSs5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs5.ForeColor = System.Drawing.Color.White
        Me.PlayerSs5.Location = New System.Drawing.Point(248, 5)
        Me.PlayerSs5.Name = "PlayerSs5"
        Me.PlayerSs5.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs5.TabIndex = 1576
        Me.ToolTip2.SetToolTip(Me.PlayerSs5, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs5.UseVisualStyleBackColor = True
        Me.PlayerSs5.Visible = False
        '
        'PlayerSF2b
        '
        Me.PlayerSF2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSF2b.AutoSize = True
        Me.PlayerSF2b.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSF2b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSF2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSF2b.ForeColor = System.Drawing.Color.White
        Me.PlayerSF2b.Location = New System.Drawing.Point(298, 10)
        Me.PlayerSF2b.Name = "PlayerSF2b"
        Me.PlayerSF2b.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSF2b.TabIndex = 1581
        Me.PlayerSF2b.UseVisualStyleBackColor = True
        Me.PlayerSF2b.Visible = False
        '
        'NL13
        '
        Me.NL13.AutoSize = True
        Me.NL13.BackColor = System.Drawing.Color.Transparent
        Me.NL13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL13.Location = New System.Drawing.Point(257, 19)
        Me.NL13.Name = "NL13"
        Me.NL13.Size = New System.Drawing.Size(17, 15)
        Me.NL13.TabIndex = 1579
        Me.NL13.Text = "m"
        Me.NL13.Visible = False
        '
        'NL19
        '
        Me.NL19.AutoSize = True
        Me.NL19.BackColor = System.Drawing.Color.Transparent
        Me.NL19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL19.Location = New System.Drawing.Point(395, 20)
        Me.NL19.Name = "NL19"
        Me.NL19.Size = New System.Drawing.Size(14, 15)
        Me.NL19.TabIndex = 1587
        Me.NL19.Text = "s"
        Me.NL19.Visible = False
        '
        'NL21
        '
        Me.NL21.AutoSize = True
        Me.NL21.BackColor = System.Drawing.Color.Transparent
        Me.NL21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL21.Location = New System.Drawing.Point(429, 20)
        Me.NL21.Name = "NL21"
        Me.NL21.Size = New System.Drawing.Size(15, 15)
        Me.NL21.TabIndex = 1585
        Me.NL21.Text = "u"
        Me.NL21.Visible = False
        '
        'NL20
        '
        Me.NL20.AutoSize = True
        Me.NL20.BackColor = System.Drawing.Color.Transparent
        Me.NL20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL20.Location = New System.Drawing.Point(415, 16)
        Me.NL20.Name = "NL20"
        Me.NL20.Size = New System.Drawing.Size(12, 15)
        Me.NL20.TabIndex = 1586
        Me.NL20.Text = "t"
        Me.NL20.Visible = False
        '
        'NL14
        '
        Me.NL14.AutoSize = True
        Me.NL14.BackColor = System.Drawing.Color.Transparent
        Me.NL14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL14.Location = New System.Drawing.Point(280, 17)
        Me.NL14.Name = "NL14"
        Me.NL14.Size = New System.Drawing.Size(15, 15)
        Me.NL14.TabIndex = 1580
        Me.NL14.Text = "n"
        Me.NL14.Visible = False
        '
        'PlayerSs4
        '
        Me.PlayerSs4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs4.AutoSize = True
        Me.PlayerSs4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs4.Enabled = False
        Me.PlayerSs4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs4.ForeColor = System.Drawing.Color.White
        Me.PlayerSs4.Location = New System.Drawing.Point(233, 7)
        Me.PlayerSs4.Name = "PlayerSs4"
        Me.PlayerSs4.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs4.TabIndex = 1575
        Me.ToolTip2.SetToolTip(Me.PlayerSs4, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs4.UseVisualStyleBackColor = True
        '
        'NL15
        '
        Me.NL15.AutoSize = True
        Me.NL15.BackColor = System.Drawing.Color.Transparent
        Me.NL15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL15.Location = New System.Drawing.Point(310, 19)
        Me.NL15.Name = "NL15"
        Me.NL15.Size = New System.Drawing.Size(15, 15)
        Me.NL15.TabIndex = 1581
        Me.NL15.Text = "o"
        Me.NL15.Visible = False
        '
        'NL16
        '
        Me.NL16.AutoSize = True
        Me.NL16.BackColor = System.Drawing.Color.Transparent
        Me.NL16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL16.Location = New System.Drawing.Point(332, 18)
        Me.NL16.Name = "NL16"
        Me.NL16.Size = New System.Drawing.Size(15, 15)
        Me.NL16.TabIndex = 1582
        Me.NL16.Text = "p"
        Me.NL16.Visible = False
        '
        'NL17
        '
        Me.NL17.AutoSize = True
        Me.NL17.BackColor = System.Drawing.Color.Transparent
        Me.NL17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL17.Location = New System.Drawing.Point(356, 17)
        Me.NL17.Name = "NL17"
        Me.NL17.Size = New System.Drawing.Size(15, 15)
        Me.NL17.TabIndex = 1583
        Me.NL17.Text = "q"
        Me.NL17.Visible = False
        '
        'NL18
        '
        Me.NL18.AutoSize = True
        Me.NL18.BackColor = System.Drawing.Color.Transparent
        Me.NL18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NL18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NL18.Location = New System.Drawing.Point(378, 17)
        Me.NL18.Name = "NL18"
        Me.NL18.Size = New System.Drawing.Size(12, 15)
        Me.NL18.TabIndex = 1584
        Me.NL18.Text = "r"
        Me.NL18.Visible = False
        '
        'PlayerSs3
        '
        Me.PlayerSs3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs3.AutoSize = True
        Me.PlayerSs3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs3.Enabled = False
        Me.PlayerSs3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs3.ForeColor = System.Drawing.Color.White
        Me.PlayerSs3.Location = New System.Drawing.Point(217, 8)
        Me.PlayerSs3.Name = "PlayerSs3"
        Me.PlayerSs3.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs3.TabIndex = 1574
        Me.ToolTip2.SetToolTip(Me.PlayerSs3, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs3.UseVisualStyleBackColor = True
        '
        'PlayerSs2
        '
        Me.PlayerSs2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerSs2.AutoSize = True
        Me.PlayerSs2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PlayerSs2.Enabled = False
        Me.PlayerSs2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayerSs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerSs2.ForeColor = System.Drawing.Color.White
        Me.PlayerSs2.Location = New System.Drawing.Point(203, 8)
        Me.PlayerSs2.Name = "PlayerSs2"
        Me.PlayerSs2.Size = New System.Drawing.Size(13, 12)
        Me.PlayerSs2.TabIndex = 1573
        Me.ToolTip2.SetToolTip(Me.PlayerSs2, "Click to Select Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Seleccionar Repro" & _ 
                "ductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerSs2.UseVisualStyleBackColor = True
        Me.PlayerSs2.Visible = False
        '
        'Label935
        '
        Me.Label935.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label935.AutoSize = True
        Me.Label935.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label935.Location = New System.Drawing.Point(685, 22)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(48, 13)
        Me.Label935.TabIndex = 1650
        Me.Label935.Text = "Save List"
        '
        'SavedPicList8
        '
        Me.SavedPicList8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList8.FlatAppearance.BorderSize = 0
        Me.SavedPicList8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList8.Image = My.Resources.Resources.application_add
        Me.SavedPicList8.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList8.Name = "SavedPicList8"
        Me.SavedPicList8.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList8.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList8, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList8.UseVisualStyleBackColor = True
        '
        'Label722
        '
        Me.Label722.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label722.AutoSize = True
        Me.Label722.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.ForeColor = System.Drawing.Color.White
        Me.Label722.Location = New System.Drawing.Point(93, 22)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(38, 13)
        Me.Label722.TabIndex = 1610
        Me.Label722.Text = "Timing"
        '
        'Label923
        '
        Me.Label923.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label923.AutoSize = True
        Me.Label923.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label923.Location = New System.Drawing.Point(482, 22)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(25, 13)
        Me.Label923.TabIndex = 97
        Me.Label923.Text = "Add"
        '
        'Label924
        '
        Me.Label924.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label924.AutoSize = True
        Me.Label924.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label924.Location = New System.Drawing.Point(533, 22)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(45, 13)
        Me.Label924.TabIndex = 1596
        Me.Label924.Text = "Remove"
        '
        'Label927
        '
        Me.Label927.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label927.AutoSize = True
        Me.Label927.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label927.Location = New System.Drawing.Point(598, 22)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(65, 13)
        Me.Label927.TabIndex = 67
        Me.Label927.Text = "Save Picture"
        '
        'Label932
        '
        Me.Label932.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label932.AutoSize = True
        Me.Label932.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label932.Location = New System.Drawing.Point(754, 22)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(49, 13)
        Me.Label932.TabIndex = 1628
        Me.Label932.Text = "Load List"
        '
        'PicSelSubtr8
        '
        Me.PicSelSubtr8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr8.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr8.Image = My.Resources.Resources.minus
        Me.PicSelSubtr8.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr8.Name = "PicSelSubtr8"
        Me.PicSelSubtr8.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr8.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr8, "Remover Selección.")
        Me.PicSelSubtr8.UseVisualStyleBackColor = True
        '
        'PicChngeSel8
        '
        Me.PicChngeSel8.AutoSize = True
        Me.PicChngeSel8.Enabled = False
        Me.PicChngeSel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel8.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel8.Name = "PicChngeSel8"
        Me.PicChngeSel8.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel8.TabIndex = 30
        Me.PicChngeSel8.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel8, "Seleccionar.")
        Me.PicChngeSel8.UseVisualStyleBackColor = True
        '
        'PicListTime8
        '
        Me.PicListTime8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime8.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime8.MaxLength = 4
        Me.PicListTime8.Name = "PicListTime8"
        Me.PicListTime8.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime8.TabIndex = 96
        Me.PicListTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime8, "Sequencia del tiempo.")
        '
        'PicListFont8
        '
        Me.PicListFont8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont8.FlatAppearance.BorderSize = 0
        Me.PicListFont8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont8.Image = My.Resources.Resources.font
        Me.PicListFont8.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont8.Name = "PicListFont8"
        Me.PicListFont8.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont8.TabIndex = 84
        Me.ToolTip2.SetToolTip(Me.PicListFont8, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont8.UseVisualStyleBackColor = True
        '
        'PicSeladd8
        '
        Me.PicSeladd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd8.FlatAppearance.BorderSize = 0
        Me.PicSeladd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd8.Image = My.Resources.Resources.add
        Me.PicSeladd8.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd8.Name = "PicSeladd8"
        Me.PicSeladd8.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd8.TabIndex = 54
        Me.ToolTip2.SetToolTip(Me.PicSeladd8, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _ 
                Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 8.")
        Me.PicSeladd8.UseVisualStyleBackColor = True
        '
        'LoasBackGSvdList
        '
        Me.LoasBackGSvdList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoasBackGSvdList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoasBackGSvdList.FlatAppearance.BorderSize = 0
        Me.LoasBackGSvdList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoasBackGSvdList.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoasBackGSvdList.Image = My.Resources.Resources.folder_open
        Me.LoasBackGSvdList.Location = New System.Drawing.Point(817, 18)
        Me.LoasBackGSvdList.Name = "LoasBackGSvdList"
        Me.LoasBackGSvdList.Size = New System.Drawing.Size(18, 18)
        Me.LoasBackGSvdList.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.LoasBackGSvdList, "Cargar Listado Guardada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoasBackGSvdList.UseVisualStyleBackColor = True
        Me.LoasBackGSvdList.Visible = False
        '
        'savePiclist8
        '
        Me.savePiclist8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist8.FlatAppearance.BorderSize = 0
        Me.savePiclist8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savePiclist8.Image = My.Resources.Resources.page_save
        Me.savePiclist8.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist8.Name = "savePiclist8"
        Me.savePiclist8.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist8.TabIndex = 66
        Me.ToolTip2.SetToolTip(Me.savePiclist8, "Guardar el listado de selecciones.")
        Me.savePiclist8.UseVisualStyleBackColor = True
        '
        'PicSelSave8
        '
        Me.PicSelSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave8.FlatAppearance.BorderSize = 0
        Me.PicSelSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSave8.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave8.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave8.Name = "PicSelSave8"
        Me.PicSelSave8.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave8.TabIndex = 38
        Me.ToolTip2.SetToolTip(Me.PicSelSave8, "Guardar Selección.")
        Me.PicSelSave8.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty8
        '
        Me.PiclistboxLbQty8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty8.AutoSize = True
        Me.PiclistboxLbQty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty8.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty8.Name = "PiclistboxLbQty8"
        Me.PiclistboxLbQty8.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty8.TabIndex = 109
        Me.PiclistboxLbQty8.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty8, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantid" & _ 
                "ad de selecciones.")
        '
        'MainPicListSaveBtn
        '
        Me.MainPicListSaveBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicListSaveBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicListSaveBtn.FlatAppearance.BorderSize = 0
        Me.MainPicListSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicListSaveBtn.Image = My.Resources.Resources.page_save
        Me.MainPicListSaveBtn.Location = New System.Drawing.Point(796, 24)
        Me.MainPicListSaveBtn.Name = "MainPicListSaveBtn"
        Me.MainPicListSaveBtn.Size = New System.Drawing.Size(15, 15)
        Me.MainPicListSaveBtn.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.MainPicListSaveBtn, "Guardar el listado de selecciones.")
        Me.MainPicListSaveBtn.UseVisualStyleBackColor = True
        Me.MainPicListSaveBtn.Visible = False
        '
        'Label926
        '
        Me.Label926.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label926.AutoSize = True
        Me.Label926.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label926.Location = New System.Drawing.Point(158, 22)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(48, 13)
        Me.Label926.TabIndex = 86
        Me.Label926.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage41)
        Me.TabControl10.Controls.Add(Me.TabPage42)
        Me.TabControl10.Controls.Add(Me.TabPage50)
        Me.TabControl10.Controls.Add(Me.TabPage52)
        Me.TabControl10.Controls.Add(Me.TabPage51)
        Me.TabControl10.Controls.Add(Me.TabPage66)
        Me.TabControl10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl10.Location = New System.Drawing.Point(4, 484)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(844, 77)
        Me.TabControl10.TabIndex = 1648
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.Black
        Me.TabPage41.Controls.Add(Me.WebPiclose)
        Me.TabPage41.Controls.Add(Me.Label890)
        Me.TabPage41.Controls.Add(Me.CloseWPTPnlMnu)
        Me.TabPage41.Controls.Add(Me.RandomPicMvmnts1)
        Me.TabPage41.Controls.Add(Me.EraseAllPicBxs)
        Me.TabPage41.Controls.Add(Me.Label81)
        Me.TabPage41.Controls.Add(Me.ResetPicCol1)
        Me.TabPage41.Controls.Add(Me.UseSvedPics1)
        Me.TabPage41.Controls.Add(Me.PicListRepeat1)
        Me.TabPage41.Controls.Add(Me.Label226)
        Me.TabPage41.Controls.Add(Me.ActivarSelectores1)
        Me.TabPage41.Controls.Add(Me.CompOp4)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(836, 51)
        Me.TabPage41.TabIndex = 0
        Me.TabPage41.Text = "Main Pictures Frames Options I"
        '
        'WebPiclose
        '
        Me.WebPiclose.BackColor = System.Drawing.Color.Transparent
        Me.WebPiclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebPiclose.Image = My.Resources.Resources.power_off
        Me.WebPiclose.Location = New System.Drawing.Point(815, 87)
        Me.WebPiclose.Name = "WebPiclose"
        Me.WebPiclose.Size = New System.Drawing.Size(16, 16)
        Me.WebPiclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WebPiclose.TabIndex = 1646
        Me.WebPiclose.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WebPiclose, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'Label890
        '
        Me.Label890.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label890.AutoSize = True
        Me.Label890.BackColor = System.Drawing.Color.Transparent
        Me.Label890.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.ForeColor = System.Drawing.Color.White
        Me.Label890.Location = New System.Drawing.Point(460, 19)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(109, 13)
        Me.Label890.TabIndex = 1642
        Me.Label890.Text = "Remove all Selections"
        '
        'CloseWPTPnlMnu
        '
        Me.CloseWPTPnlMnu.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu.Name = "CloseWPTPnlMnu"
        Me.CloseWPTPnlMnu.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu.TabIndex = 1583
        Me.CloseWPTPnlMnu.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'RandomPicMvmnts1
        '
        Me.RandomPicMvmnts1.AutoSize = True
        Me.RandomPicMvmnts1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicMvmnts1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicMvmnts1.Location = New System.Drawing.Point(72, 17)
        Me.RandomPicMvmnts1.Name = "RandomPicMvmnts1"
        Me.RandomPicMvmnts1.Size = New System.Drawing.Size(93, 17)
        Me.RandomPicMvmnts1.TabIndex = 1595
        Me.RandomPicMvmnts1.Text = "Random Select"
        Me.ToolTip2.SetToolTip(Me.RandomPicMvmnts1, "Selección Al Azar.")
        Me.RandomPicMvmnts1.UseVisualStyleBackColor = True
        '
        'EraseAllPicBxs
        '
        Me.EraseAllPicBxs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllPicBxs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllPicBxs.FlatAppearance.BorderSize = 0
        Me.EraseAllPicBxs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllPicBxs.Image = My.Resources.Resources.bullet_add_1
        Me.EraseAllPicBxs.Location = New System.Drawing.Point(443, 15)
        Me.EraseAllPicBxs.Name = "EraseAllPicBxs"
        Me.EraseAllPicBxs.Size = New System.Drawing.Size(18, 18)
        Me.EraseAllPicBxs.TabIndex = 1641
        Me.ToolTip2.SetToolTip(Me.EraseAllPicBxs, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selec" & _ 
                "cionar Control Para Remover todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Selecciones.")
        Me.EraseAllPicBxs.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(715, 19)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 13)
        Me.Label81.TabIndex = 1644
        Me.Label81.Text = "Reset all Pictures"
        '
        'ResetPicCol1
        '
        Me.ResetPicCol1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetPicCol1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetPicCol1.FlatAppearance.BorderSize = 0
        Me.ResetPicCol1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetPicCol1.Image = My.Resources.Resources.bullet_add_1
        Me.ResetPicCol1.Location = New System.Drawing.Point(698, 16)
        Me.ResetPicCol1.Name = "ResetPicCol1"
        Me.ResetPicCol1.Size = New System.Drawing.Size(18, 18)
        Me.ResetPicCol1.TabIndex = 1643
        Me.ToolTip2.SetToolTip(Me.ResetPicCol1, "Resetear las Selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardadas.")
        Me.ResetPicCol1.UseVisualStyleBackColor = True
        '
        'UseSvedPics1
        '
        Me.UseSvedPics1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UseSvedPics1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UseSvedPics1.FlatAppearance.BorderSize = 0
        Me.UseSvedPics1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UseSvedPics1.Image = My.Resources.Resources.bullet_add_1
        Me.UseSvedPics1.Location = New System.Drawing.Point(577, 16)
        Me.UseSvedPics1.Name = "UseSvedPics1"
        Me.UseSvedPics1.Size = New System.Drawing.Size(18, 18)
        Me.UseSvedPics1.TabIndex = 1638
        Me.ToolTip2.SetToolTip(Me.UseSvedPics1, "Usar Selecciones Guardadas.")
        Me.UseSvedPics1.UseVisualStyleBackColor = True
        '
        'PicListRepeat1
        '
        Me.PicListRepeat1.AutoSize = True
        Me.PicListRepeat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListRepeat1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListRepeat1.Location = New System.Drawing.Point(170, 17)
        Me.PicListRepeat1.Name = "PicListRepeat1"
        Me.PicListRepeat1.Size = New System.Drawing.Size(112, 17)
        Me.PicListRepeat1.TabIndex = 1594
        Me.PicListRepeat1.Text = "Repeat all Pictures"
        Me.ToolTip2.SetToolTip(Me.PicListRepeat1, "Repetir todas las fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cuando llegue al final de las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se" & _ 
                "lecciones.")
        Me.PicListRepeat1.UseVisualStyleBackColor = True
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(594, 19)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(96, 13)
        Me.Label226.TabIndex = 1637
        Me.Label226.Text = "Use Saved Pictures"
        '
    End Sub

End Class
