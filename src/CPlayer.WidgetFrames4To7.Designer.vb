Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'widgtme3
        '
        Me.widgtme3.Name = "widgtme3"
        Me.widgtme3.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme3.TabIndex = 91
        Me.widgtme3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1044
        '
        Me.Label1044.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1044.AutoSize = True
        Me.Label1044.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1044.Location = New System.Drawing.Point(158, 22)
        Me.Label1044.Name = "Label1044"
        Me.Label1044.Size = New System.Drawing.Size(48, 13)
        Me.Label1044.TabIndex = 86
        Me.Label1044.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.WidgListBox4)
        Me.GroupBox23.Controls.Add(Me.PicWidgReduc4)
        Me.GroupBox23.Controls.Add(Me.PicWidgNormal4)
        Me.GroupBox23.Controls.Add(Me.Label1026)
        Me.GroupBox23.Controls.Add(Me.WidgPicSubtr4)
        Me.GroupBox23.Controls.Add(Me.Label1035)
        Me.GroupBox23.Controls.Add(Me.Label1036)
        Me.GroupBox23.Controls.Add(Me.Label1038)
        Me.GroupBox23.Controls.Add(Me.WidgSelect4)
        Me.GroupBox23.Controls.Add(Me.WidgPicSave4)
        Me.GroupBox23.Controls.Add(Me.WidgPicAdd4)
        Me.GroupBox23.Controls.Add(Me.WidgCount4)
        Me.GroupBox23.Controls.Add(Me.Widgfont4)
        Me.GroupBox23.Controls.Add(Me.widgtme4)
        Me.GroupBox23.Controls.Add(Me.Label1037)
        Me.GroupBox23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.White
        Me.GroupBox23.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox23.TabIndex = 1672
        Me.GroupBox23.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox23, "Widget options  for Widget Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro " & _
                "de la Applicación 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox4
        '
        Me.WidgListBox4.AllowDrop = True
        Me.WidgListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox4.FormattingEnabled = True
        Me.WidgListBox4.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox4.Name = "WidgListBox4"
        Me.WidgListBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox4.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox4.TabIndex = 11
        Me.ToolTip2.SetToolTip(Me.WidgListBox4, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografías de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el" & _
                " Cuadro de Applicación Widget 4.")
        '
        'PicWidgReduc4
        '
        Me.PicWidgReduc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc4.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc4.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc4.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc4.Name = "PicWidgReduc4"
        Me.PicWidgReduc4.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc4.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc4, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
                "s.")
        Me.PicWidgReduc4.UseVisualStyleBackColor = True
        '
        'PicWidgNormal4
        '
        Me.PicWidgNormal4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal4.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal4.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal4.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal4.Name = "PicWidgNormal4"
        Me.PicWidgNormal4.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal4.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal4, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicWidgNormal4.UseVisualStyleBackColor = True
        Me.PicWidgNormal4.Visible = False
        '
        'Label1026
        '
        Me.Label1026.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1026.AutoSize = True
        Me.Label1026.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1026.ForeColor = System.Drawing.Color.White
        Me.Label1026.Location = New System.Drawing.Point(93, 22)
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Size = New System.Drawing.Size(38, 13)
        Me.Label1026.TabIndex = 1610
        Me.Label1026.Text = "Timing"
        '
        'WidgPicSubtr4
        '
        Me.WidgPicSubtr4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr4.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr4.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr4.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr4.Name = "WidgPicSubtr4"
        Me.WidgPicSubtr4.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr4.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr4, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr4.UseVisualStyleBackColor = True
        '
        'Label1035
        '
        Me.Label1035.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1035.AutoSize = True
        Me.Label1035.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1035.Location = New System.Drawing.Point(482, 22)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(25, 13)
        Me.Label1035.TabIndex = 97
        Me.Label1035.Text = "Add"
        '
        'Label1036
        '
        Me.Label1036.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1036.AutoSize = True
        Me.Label1036.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1036.Location = New System.Drawing.Point(533, 22)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(45, 13)
        Me.Label1036.TabIndex = 1596
        Me.Label1036.Text = "Remove"
        '
        'Label1038
        '
        Me.Label1038.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1038.AutoSize = True
        Me.Label1038.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1038.Location = New System.Drawing.Point(598, 22)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(65, 13)
        Me.Label1038.TabIndex = 67
        Me.Label1038.Text = "Save Picture"
        '
        'WidgSelect4
        '
        Me.WidgSelect4.AutoSize = True
        Me.WidgSelect4.Enabled = False
        Me.WidgSelect4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect4.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect4.Name = "WidgSelect4"
        Me.WidgSelect4.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect4.TabIndex = 26
        Me.WidgSelect4.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect4.UseVisualStyleBackColor = True
        '
        'WidgPicSave4
        '
        Me.WidgPicSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave4.FlatAppearance.BorderSize = 0
        Me.WidgPicSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave4.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave4.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave4.Name = "WidgPicSave4"
        Me.WidgPicSave4.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave4.TabIndex = 34
        Me.ToolTip2.SetToolTip(Me.WidgPicSave4, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selección.")
        Me.WidgPicSave4.UseVisualStyleBackColor = True
        '
        'WidgPicAdd4
        '
        Me.WidgPicAdd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd4.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd4.Image = My.Resources.Resources.add
        Me.WidgPicAdd4.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd4.Name = "WidgPicAdd4"
        Me.WidgPicAdd4.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd4.TabIndex = 50
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd4, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Viewed on the External Screen Widget 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en la Applicación Widget 4 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd4.UseVisualStyleBackColor = True
        '
        'WidgCount4
        '
        Me.WidgCount4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount4.AutoSize = True
        Me.WidgCount4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount4.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount4.Name = "WidgCount4"
        Me.WidgCount4.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount4.TabIndex = 105
        Me.WidgCount4.Text = "0"
        '
        'Widgfont4
        '
        Me.Widgfont4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont4.FlatAppearance.BorderSize = 0
        Me.Widgfont4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont4.Image = My.Resources.Resources.font
        Me.Widgfont4.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont4.Name = "Widgfont4"
        Me.Widgfont4.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont4.TabIndex = 80
        Me.ToolTip2.SetToolTip(Me.Widgfont4, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño d" & _
                "el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont4.UseVisualStyleBackColor = True
        '
        'widgtme4
        '
        Me.widgtme4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme4.Location = New System.Drawing.Point(58, 18)
        Me.widgtme4.MaxLength = 4
        Me.widgtme4.Name = "widgtme4"
        Me.widgtme4.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme4.TabIndex = 92
        Me.widgtme4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1037
        '
        Me.Label1037.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1037.AutoSize = True
        Me.Label1037.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1037.Location = New System.Drawing.Point(158, 22)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(48, 13)
        Me.Label1037.TabIndex = 86
        Me.Label1037.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.WidgListBox5)
        Me.GroupBox22.Controls.Add(Me.PicWidgReduc5)
        Me.GroupBox22.Controls.Add(Me.PicWidgNormal5)
        Me.GroupBox22.Controls.Add(Me.Label918)
        Me.GroupBox22.Controls.Add(Me.Label919)
        Me.GroupBox22.Controls.Add(Me.WidgPicSubtr5)
        Me.GroupBox22.Controls.Add(Me.Label928)
        Me.GroupBox22.Controls.Add(Me.Label930)
        Me.GroupBox22.Controls.Add(Me.WidgPicSave5)
        Me.GroupBox22.Controls.Add(Me.WidgSelect5)
        Me.GroupBox22.Controls.Add(Me.WidgPicAdd5)
        Me.GroupBox22.Controls.Add(Me.WidgCount5)
        Me.GroupBox22.Controls.Add(Me.Widgfont5)
        Me.GroupBox22.Controls.Add(Me.widgtme5)
        Me.GroupBox22.Controls.Add(Me.Label929)
        Me.GroupBox22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.White
        Me.GroupBox22.Location = New System.Drawing.Point(4, 255)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox22.TabIndex = 1671
        Me.GroupBox22.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox22, "Widget options  for Widget Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro " & _
                "de la Applicación 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox5
        '
        Me.WidgListBox5.AllowDrop = True
        Me.WidgListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox5.FormattingEnabled = True
        Me.WidgListBox5.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox5.Name = "WidgListBox5"
        Me.WidgListBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox5.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox5.TabIndex = 14
        Me.ToolTip2.SetToolTip(Me.WidgListBox5, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografías de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el" & _
                " Cuadro de Applicación Widget 5.")
        '
        'PicWidgReduc5
        '
        Me.PicWidgReduc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc5.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc5.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc5.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc5.Name = "PicWidgReduc5"
        Me.PicWidgReduc5.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc5.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc5, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
                "s.")
        Me.PicWidgReduc5.UseVisualStyleBackColor = True
        '
        'PicWidgNormal5
        '
        Me.PicWidgNormal5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal5.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal5.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal5.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal5.Name = "PicWidgNormal5"
        Me.PicWidgNormal5.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal5.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal5, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicWidgNormal5.UseVisualStyleBackColor = True
        Me.PicWidgNormal5.Visible = False
        '
        'Label918
        '
        Me.Label918.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label918.AutoSize = True
        Me.Label918.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label918.ForeColor = System.Drawing.Color.White
        Me.Label918.Location = New System.Drawing.Point(93, 22)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(38, 13)
        Me.Label918.TabIndex = 1610
        Me.Label918.Text = "Timing"
        '
        'Label919
        '
        Me.Label919.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label919.AutoSize = True
        Me.Label919.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label919.Location = New System.Drawing.Point(482, 22)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(25, 13)
        Me.Label919.TabIndex = 97
        Me.Label919.Text = "Add"
        '
        'WidgPicSubtr5
        '
        Me.WidgPicSubtr5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr5.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr5.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr5.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr5.Name = "WidgPicSubtr5"
        Me.WidgPicSubtr5.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr5.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr5, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr5.UseVisualStyleBackColor = True
        '
        'Label928
        '
        Me.Label928.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label928.AutoSize = True
        Me.Label928.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label928.Location = New System.Drawing.Point(533, 22)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(45, 13)
        Me.Label928.TabIndex = 1596
        Me.Label928.Text = "Remove"
        '
        'Label930
        '
        Me.Label930.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label930.AutoSize = True
        Me.Label930.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label930.Location = New System.Drawing.Point(598, 22)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(65, 13)
        Me.Label930.TabIndex = 67
        Me.Label930.Text = "Save Picture"
        '
        'WidgPicSave5
        '
        Me.WidgPicSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave5.FlatAppearance.BorderSize = 0
        Me.WidgPicSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave5.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave5.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave5.Name = "WidgPicSave5"
        Me.WidgPicSave5.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave5.TabIndex = 35
        Me.ToolTip2.SetToolTip(Me.WidgPicSave5, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selección.")
        Me.WidgPicSave5.UseVisualStyleBackColor = True
        '
        'WidgSelect5
        '
        Me.WidgSelect5.AutoSize = True
        Me.WidgSelect5.Enabled = False
        Me.WidgSelect5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect5.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect5.Name = "WidgSelect5"
        Me.WidgSelect5.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect5.TabIndex = 27
        Me.WidgSelect5.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect5.UseVisualStyleBackColor = True
        '
        'WidgPicAdd5
        '
        Me.WidgPicAdd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd5.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd5.Image = My.Resources.Resources.add
        Me.WidgPicAdd5.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd5.Name = "WidgPicAdd5"
        Me.WidgPicAdd5.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd5.TabIndex = 51
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd5, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Viewed on the External Screen Widget 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en la Applicación Widget 5 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd5.UseVisualStyleBackColor = True
        '
        'WidgCount5
        '
        Me.WidgCount5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount5.AutoSize = True
        Me.WidgCount5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount5.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount5.Name = "WidgCount5"
        Me.WidgCount5.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount5.TabIndex = 106
        Me.WidgCount5.Text = "0"
        '
        'Widgfont5
        '
        Me.Widgfont5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont5.FlatAppearance.BorderSize = 0
        Me.Widgfont5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont5.Image = My.Resources.Resources.font
        Me.Widgfont5.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont5.Name = "Widgfont5"
        Me.Widgfont5.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont5.TabIndex = 81
        Me.ToolTip2.SetToolTip(Me.Widgfont5, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño d" & _
                "el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont5.UseVisualStyleBackColor = True
        '
        'widgtme5
        '
        Me.widgtme5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme5.Location = New System.Drawing.Point(58, 17)
        Me.widgtme5.MaxLength = 4
        Me.widgtme5.Name = "widgtme5"
        Me.widgtme5.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme5.TabIndex = 93
        Me.widgtme5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label929
        '
        Me.Label929.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label929.AutoSize = True
        Me.Label929.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label929.Location = New System.Drawing.Point(158, 22)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(48, 13)
        Me.Label929.TabIndex = 86
        Me.Label929.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.WidgListBox6)
        Me.GroupBox21.Controls.Add(Me.PicWidgReduc6)
        Me.GroupBox21.Controls.Add(Me.PicWidgNormal6)
        Me.GroupBox21.Controls.Add(Me.Label911)
        Me.GroupBox21.Controls.Add(Me.Label912)
        Me.GroupBox21.Controls.Add(Me.Label913)
        Me.GroupBox21.Controls.Add(Me.WidgPicSubtr6)
        Me.GroupBox21.Controls.Add(Me.Label915)
        Me.GroupBox21.Controls.Add(Me.WidgPicSave6)
        Me.GroupBox21.Controls.Add(Me.WidgPicAdd6)
        Me.GroupBox21.Controls.Add(Me.WidgCount6)
        Me.GroupBox21.Controls.Add(Me.WidgSelect6)
        Me.GroupBox21.Controls.Add(Me.Widgfont6)
        Me.GroupBox21.Controls.Add(Me.widgtme6)
        Me.GroupBox21.Controls.Add(Me.Label914)
        Me.GroupBox21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        Me.GroupBox21.Location = New System.Drawing.Point(4, 310)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox21.TabIndex = 1670
        Me.GroupBox21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox21, "Widget options  for Widget Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro " & _
                "de la Applicación 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox6
        '
        Me.WidgListBox6.AllowDrop = True
        Me.WidgListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox6.FormattingEnabled = True
        Me.WidgListBox6.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox6.Name = "WidgListBox6"
        Me.WidgListBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox6.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox6.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.WidgListBox6, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografías de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el" & _
                " Cuadro de Applicación Widget 6.")
        '
        'PicWidgReduc6
        '
        Me.PicWidgReduc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc6.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc6.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc6.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc6.Name = "PicWidgReduc6"
        Me.PicWidgReduc6.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc6.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc6, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
                "s.")
        Me.PicWidgReduc6.UseVisualStyleBackColor = True
        '
        'PicWidgNormal6
        '
        Me.PicWidgNormal6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal6.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal6.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal6.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal6.Name = "PicWidgNormal6"
        Me.PicWidgNormal6.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal6.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal6, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicWidgNormal6.UseVisualStyleBackColor = True
        Me.PicWidgNormal6.Visible = False
        '
        'Label911
        '
        Me.Label911.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label911.AutoSize = True
        Me.Label911.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label911.ForeColor = System.Drawing.Color.White
        Me.Label911.Location = New System.Drawing.Point(93, 22)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(38, 13)
        Me.Label911.TabIndex = 1610
        Me.Label911.Text = "Timing"
        '
        'Label912
        '
        Me.Label912.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label912.AutoSize = True
        Me.Label912.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label912.Location = New System.Drawing.Point(482, 22)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(25, 13)
        Me.Label912.TabIndex = 97
        Me.Label912.Text = "Add"
        '
        'Label913
        '
        Me.Label913.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label913.AutoSize = True
        Me.Label913.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label913.Location = New System.Drawing.Point(533, 22)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(45, 13)
        Me.Label913.TabIndex = 1596
        Me.Label913.Text = "Remove"
        '
        'WidgPicSubtr6
        '
        Me.WidgPicSubtr6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr6.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr6.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr6.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr6.Name = "WidgPicSubtr6"
        Me.WidgPicSubtr6.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr6.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr6, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr6.UseVisualStyleBackColor = True
        '
        'Label915
        '
        Me.Label915.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label915.AutoSize = True
        Me.Label915.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label915.Location = New System.Drawing.Point(598, 22)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(65, 13)
        Me.Label915.TabIndex = 67
        Me.Label915.Text = "Save Picture"
        '
        'WidgPicSave6
        '
        Me.WidgPicSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave6.FlatAppearance.BorderSize = 0
        Me.WidgPicSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave6.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave6.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave6.Name = "WidgPicSave6"
        Me.WidgPicSave6.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave6.TabIndex = 36
        Me.ToolTip2.SetToolTip(Me.WidgPicSave6, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selección.")
        Me.WidgPicSave6.UseVisualStyleBackColor = True
        '
        'WidgPicAdd6
        '
        Me.WidgPicAdd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd6.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd6.Image = My.Resources.Resources.add
        Me.WidgPicAdd6.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd6.Name = "WidgPicAdd6"
        Me.WidgPicAdd6.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd6.TabIndex = 52
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd6, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Viewed on the External Screen Widget 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en la Applicación Widget 6 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd6.UseVisualStyleBackColor = True
        '
        'WidgCount6
        '
        Me.WidgCount6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount6.AutoSize = True
        Me.WidgCount6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount6.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount6.Name = "WidgCount6"
        Me.WidgCount6.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount6.TabIndex = 107
        Me.WidgCount6.Text = "0"
        '
        'WidgSelect6
        '
        Me.WidgSelect6.AutoSize = True
        Me.WidgSelect6.Enabled = False
        Me.WidgSelect6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect6.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect6.Name = "WidgSelect6"
        Me.WidgSelect6.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect6.TabIndex = 28
        Me.WidgSelect6.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect6.UseVisualStyleBackColor = True
        '
        'Widgfont6
        '
        Me.Widgfont6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont6.FlatAppearance.BorderSize = 0
        Me.Widgfont6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont6.Image = My.Resources.Resources.font
        Me.Widgfont6.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont6.Name = "Widgfont6"
        Me.Widgfont6.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont6.TabIndex = 82
        Me.ToolTip2.SetToolTip(Me.Widgfont6, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño d" & _
                "el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont6.UseVisualStyleBackColor = True
        '
        'widgtme6
        '
        Me.widgtme6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme6.Location = New System.Drawing.Point(58, 18)
        Me.widgtme6.MaxLength = 4
        Me.widgtme6.Name = "widgtme6"
        Me.widgtme6.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme6.TabIndex = 94
        Me.widgtme6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label914
        '
        Me.Label914.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label914.AutoSize = True
        Me.Label914.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label914.Location = New System.Drawing.Point(158, 22)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(48, 13)
        Me.Label914.TabIndex = 86
        Me.Label914.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.WidgListBox7)
        Me.GroupBox20.Controls.Add(Me.PicWidgReduc7)
        Me.GroupBox20.Controls.Add(Me.PicWidgNormal7)
        Me.GroupBox20.Controls.Add(Me.Label904)
        Me.GroupBox20.Controls.Add(Me.Label905)
        Me.GroupBox20.Controls.Add(Me.Label906)
        Me.GroupBox20.Controls.Add(Me.WidgPicSubtr7)
        Me.GroupBox20.Controls.Add(Me.Label908)
        Me.GroupBox20.Controls.Add(Me.WidgPicSave7)
        Me.GroupBox20.Controls.Add(Me.WidgPicAdd7)
        Me.GroupBox20.Controls.Add(Me.WidgCount7)
        Me.GroupBox20.Controls.Add(Me.Widgfont7)
        Me.GroupBox20.Controls.Add(Me.widgtme7)
        Me.GroupBox20.Controls.Add(Me.WidgSelect7)
        Me.GroupBox20.Controls.Add(Me.Label907)
        Me.GroupBox20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.White
        Me.GroupBox20.Location = New System.Drawing.Point(4, 365)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox20.TabIndex = 1669
        Me.GroupBox20.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox20, "Widget options  for Widget Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro " & _
                "de la Applicación 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox7
        '
        Me.WidgListBox7.AllowDrop = True
        Me.WidgListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox7.FormattingEnabled = True
        Me.WidgListBox7.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox7.Name = "WidgListBox7"
        Me.WidgListBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox7.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox7.TabIndex = 19
        Me.ToolTip2.SetToolTip(Me.WidgListBox7, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografías de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el" & _
                " Cuadro de Applicación Widget 7.")
        '
        'PicWidgReduc7
        '
        Me.PicWidgReduc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc7.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc7.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc7.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc7.Name = "PicWidgReduc7"
        Me.PicWidgReduc7.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc7.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc7, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
                "s.")
        Me.PicWidgReduc7.UseVisualStyleBackColor = True
        '
        'PicWidgNormal7
        '
        Me.PicWidgNormal7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal7.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal7.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal7.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal7.Name = "PicWidgNormal7"
        Me.PicWidgNormal7.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal7.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal7, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicWidgNormal7.UseVisualStyleBackColor = True
        Me.PicWidgNormal7.Visible = False
        '
        'Label904
        '
        Me.Label904.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label904.AutoSize = True
        Me.Label904.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label904.ForeColor = System.Drawing.Color.White
        Me.Label904.Location = New System.Drawing.Point(93, 22)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(38, 13)
        Me.Label904.TabIndex = 1610
        Me.Label904.Text = "Timing"
        '
        'Label905
        '
        Me.Label905.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label905.AutoSize = True
        Me.Label905.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label905.Location = New System.Drawing.Point(482, 22)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(25, 13)
        Me.Label905.TabIndex = 97
        Me.Label905.Text = "Add"
        '
        'Label906
        '
        Me.Label906.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label906.AutoSize = True
        Me.Label906.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label906.Location = New System.Drawing.Point(533, 22)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(45, 13)
        Me.Label906.TabIndex = 1596
        Me.Label906.Text = "Remove"
        '
        'WidgPicSubtr7
        '
        Me.WidgPicSubtr7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr7.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr7.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr7.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr7.Name = "WidgPicSubtr7"
        Me.WidgPicSubtr7.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr7.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr7, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr7.UseVisualStyleBackColor = True
        '
        'Label908
        '
        Me.Label908.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label908.AutoSize = True
        Me.Label908.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label908.Location = New System.Drawing.Point(598, 22)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(65, 13)
        Me.Label908.TabIndex = 67
        Me.Label908.Text = "Save Picture"
        '
        'WidgPicSave7
        '
        Me.WidgPicSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave7.FlatAppearance.BorderSize = 0
        Me.WidgPicSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave7.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave7.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave7.Name = "WidgPicSave7"
        Me.WidgPicSave7.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave7.TabIndex = 37
        Me.ToolTip2.SetToolTip(Me.WidgPicSave7, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selección.")
        Me.WidgPicSave7.UseVisualStyleBackColor = True
        '
        'WidgPicAdd7
        '
        Me.WidgPicAdd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd7.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd7.Image = My.Resources.Resources.add
        Me.WidgPicAdd7.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd7.Name = "WidgPicAdd7"
        Me.WidgPicAdd7.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd7.TabIndex = 53
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd7, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Viewed on the External Screen Widget 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en la Applicación Widget 7 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd7.UseVisualStyleBackColor = True
        '
        'WidgCount7
        '
        Me.WidgCount7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount7.AutoSize = True
        Me.WidgCount7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount7.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount7.Name = "WidgCount7"
        Me.WidgCount7.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount7.TabIndex = 108
        Me.WidgCount7.Text = "0"
        '
        'Widgfont7
        '
        Me.Widgfont7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont7.FlatAppearance.BorderSize = 0
        Me.Widgfont7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont7.Image = My.Resources.Resources.font
        Me.Widgfont7.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont7.Name = "Widgfont7"
        Me.Widgfont7.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont7.TabIndex = 83
        Me.ToolTip2.SetToolTip(Me.Widgfont7, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño d" & _
                "el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont7.UseVisualStyleBackColor = True
        '
        'widgtme7
        '
        Me.widgtme7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme7.Location = New System.Drawing.Point(58, 18)
        Me.widgtme7.MaxLength = 4
        Me.widgtme7.Name = "widgtme7"
        Me.widgtme7.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme7.TabIndex = 95
        Me.widgtme7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WidgSelect7
        '
        Me.WidgSelect7.AutoSize = True
        Me.WidgSelect7.Enabled = False
        Me.WidgSelect7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect7.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect7.Name = "WidgSelect7"
        Me.WidgSelect7.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect7.TabIndex = 29
        Me.WidgSelect7.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect7.UseVisualStyleBackColor = True
        '
        'Label907
        '
        Me.Label907.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label907.AutoSize = True
        Me.Label907.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label907.Location = New System.Drawing.Point(158, 22)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(48, 13)
        Me.Label907.TabIndex = 86
        Me.Label907.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.WidgListBox8)
        Me.GroupBox19.Controls.Add(Me.PicWidgReduc8)
        Me.GroupBox19.Controls.Add(Me.PicWidgNormal8)
        Me.GroupBox19.Controls.Add(Me.Label1020)
        Me.GroupBox19.Controls.Add(Me.Label1021)
        Me.GroupBox19.Controls.Add(Me.Label1022)
        Me.GroupBox19.Controls.Add(Me.Label1024)
        Me.GroupBox19.Controls.Add(Me.WidgPicSubtr8)
        Me.GroupBox19.Controls.Add(Me.WidgPicSave8)
        Me.GroupBox19.Controls.Add(Me.WidgPicAdd8)
        Me.GroupBox19.Controls.Add(Me.WidgCount8)
        Me.GroupBox19.Controls.Add(Me.Widgfont8)
        Me.GroupBox19.Controls.Add(Me.widgtme8)
        Me.GroupBox19.Controls.Add(Me.WidgSelect8)
        Me.GroupBox19.Controls.Add(Me.Label1023)
        Me.GroupBox19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(4, 420)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox19.TabIndex = 1668
        Me.GroupBox19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox19, "Widget options  for Widget Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro " & _
                "de la Applicación 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox8
        '
        Me.WidgListBox8.AllowDrop = True
        Me.WidgListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox8.FormattingEnabled = True
        Me.WidgListBox8.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox8.Name = "WidgListBox8"
        Me.WidgListBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox8.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox8.TabIndex = 22
        Me.ToolTip2.SetToolTip(Me.WidgListBox8, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Fotografías de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el" & _
                " Cuadro de Applicación Widget 8.")
        '
        'PicWidgReduc8
        '
        Me.PicWidgReduc8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc8.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc8.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc8.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc8.Name = "PicWidgReduc8"
        Me.PicWidgReduc8.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc8.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc8, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
                "s.")
        Me.PicWidgReduc8.UseVisualStyleBackColor = True
        '
        'PicWidgNormal8
        '
        Me.PicWidgNormal8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal8.FlatAppearance.BorderSize = 0
    End Sub

End Class
