Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.ToolTip2.SetToolTip(Me.TextAddBox3, resources.GetString("TextAddBox3.ToolTip"))
        Me.TextAddBox3.UseVisualStyleBackColor = True
        Me.TextSizeBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox3.FlatAppearance.BorderSize = 0
        Me.TextSizeBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox3.Image = My.Resources.Resources.font
        Me.TextSizeBox3.Location = New System.Drawing.Point(83, 23)
        Me.TextSizeBox3.Name = "TextSizeBox3"
        Me.TextSizeBox3.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox3.TabIndex = 79
        Me.ToolTip2.SetToolTip(Me.TextSizeBox3, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamañ" & _
        "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox3.UseVisualStyleBackColor = True
        Me.TextQtyBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox3.AutoSize = True
        Me.TextQtyBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox3.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox3.Name = "TextQtyBox3"
        Me.TextQtyBox3.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox3.TabIndex = 104
        Me.TextQtyBox3.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox3, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox3.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox3.Name = "TextInputBox3"
        Me.TextInputBox3.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox3.TabIndex = 1600
        Me.ToolTip2.SetToolTip(Me.TextInputBox3, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text" & _
        " Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cliquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El " & _
        "texto se visualizará en el Cuadro de Texto 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextTimingox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox3.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox3.MaxLength = 4
        Me.TextTimingox3.Name = "TextTimingox3"
        Me.TextTimingox3.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox3.TabIndex = 91
        Me.TextTimingox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox3, "Sequencia del tiempo.")
        Me.TextListBox3.AllowDrop = True
        Me.TextListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox3.FormattingEnabled = True
        Me.TextListBox3.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox3.Name = "TextListBox3"
        Me.TextListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox3.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox3.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.TextListBox3, resources.GetString("TextListBox3.ToolTip"))
        Me.GroupBox31.Controls.Add(Me.LoadSelecFiles4)
        Me.GroupBox31.Controls.Add(Me.Label1092)
        Me.GroupBox31.Controls.Add(Me.Label1098)
        Me.GroupBox31.Controls.Add(Me.saveTxtList4)
        Me.GroupBox31.Controls.Add(Me.Label931)
        Me.GroupBox31.Controls.Add(Me.Label1073)
        Me.GroupBox31.Controls.Add(Me.TextBackColor4)
        Me.GroupBox31.Controls.Add(Me.Label1075)
        Me.GroupBox31.Controls.Add(Me.Label1076)
        Me.GroupBox31.Controls.Add(Me.Label1077)
        Me.GroupBox31.Controls.Add(Me.Label1078)
        Me.GroupBox31.Controls.Add(Me.TextColorBox4)
        Me.GroupBox31.Controls.Add(Me.Label1079)
        Me.GroupBox31.Controls.Add(Me.Label1081)
        Me.GroupBox31.Controls.Add(Me.TextSubtrBox4)
        Me.GroupBox31.Controls.Add(Me.TextSaveBox4)
        Me.GroupBox31.Controls.Add(Me.TextSelectBox4)
        Me.GroupBox31.Controls.Add(Me.TextAddBox4)
        Me.GroupBox31.Controls.Add(Me.TextQtyBox4)
        Me.GroupBox31.Controls.Add(Me.TextInputBox4)
        Me.GroupBox31.Controls.Add(Me.TextListBox4)
        Me.GroupBox31.Controls.Add(Me.TextSizeBox4)
        Me.GroupBox31.Controls.Add(Me.TextTimingox4)
        Me.GroupBox31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.White
        Me.GroupBox31.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox31.TabIndex = 1680
        Me.GroupBox31.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox31, "Text options  for Text Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Textos para e" & _
        "l Cuadro de Texto 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadSelecFiles4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles4.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles4.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles4.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles4.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles4.Name = "LoadSelecFiles4"
        Me.LoadSelecFiles4.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles4.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles4, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles4.UseVisualStyleBackColor = False
        Me.Label1092.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1092.AutoSize = True
        Me.Label1092.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1092.Location = New System.Drawing.Point(704, 25)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(49, 13)
        Me.Label1092.TabIndex = 1930
        Me.Label1092.Text = "Load List"
        Me.Label1098.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1098.AutoSize = True
        Me.Label1098.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1098.Location = New System.Drawing.Point(772, 25)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(48, 13)
        Me.Label1098.TabIndex = 1929
        Me.Label1098.Text = "Save List"
        Me.saveTxtList4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList4.FlatAppearance.BorderSize = 0
        Me.saveTxtList4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList4.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList4.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList4.Name = "saveTxtList4"
        Me.saveTxtList4.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList4.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList4, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList4.UseVisualStyleBackColor = True
        Me.Label931.AutoSize = True
        Me.Label931.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label931.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label931.ForeColor = System.Drawing.Color.White
        Me.Label931.Location = New System.Drawing.Point(823, 23)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(15, 15)
        Me.Label931.TabIndex = 1671
        Me.Label931.Text = "4"
        Me.Label1073.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1073.AutoSize = True
        Me.Label1073.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1073.Location = New System.Drawing.Point(166, 16)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(55, 13)
        Me.Label1073.TabIndex = 1652
        Me.Label1073.Text = "Font Color"
        Me.TextBackColor4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor4.FlatAppearance.BorderSize = 0
        Me.TextBackColor4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor4.Image = My.Resources.Resources.palette
        Me.TextBackColor4.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor4.Name = "TextBackColor4"
        Me.TextBackColor4.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor4.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor4, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor4.UseVisualStyleBackColor = True
        Me.Label1075.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1075.AutoSize = True
        Me.Label1075.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1075.ForeColor = System.Drawing.Color.White
        Me.Label1075.Location = New System.Drawing.Point(38, 35)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(38, 13)
        Me.Label1075.TabIndex = 1610
        Me.Label1075.Text = "Timing"
        Me.Label1076.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1076.AutoSize = True
        Me.Label1076.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1076.Location = New System.Drawing.Point(525, 25)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(25, 13)
        Me.Label1076.TabIndex = 97
        Me.Label1076.Text = "Add"
        Me.Label1077.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1077.AutoSize = True
        Me.Label1077.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1077.Location = New System.Drawing.Point(571, 25)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(45, 13)
        Me.Label1077.TabIndex = 1596
        Me.Label1077.Text = "Remove"
        Me.Label1078.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1078.AutoSize = True
        Me.Label1078.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1078.Location = New System.Drawing.Point(97, 25)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(48, 13)
        Me.Label1078.TabIndex = 86
        Me.Label1078.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextColorBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox4.FlatAppearance.BorderSize = 0
        Me.TextColorBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox4.Image = My.Resources.Resources.palette
        Me.TextColorBox4.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox4.Name = "TextColorBox4"
        Me.TextColorBox4.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox4.TabIndex = 80
        Me.ToolTip2.SetToolTip(Me.TextColorBox4, "Color de la Letra del Texto.")
        Me.TextColorBox4.UseVisualStyleBackColor = True
        Me.Label1079.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1079.AutoSize = True
        Me.Label1079.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1079.Location = New System.Drawing.Point(637, 25)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(50, 13)
        Me.Label1079.TabIndex = 67
        Me.Label1079.Text = "Save Text"
        Me.Label1081.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1081.AutoSize = True
        Me.Label1081.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1081.Location = New System.Drawing.Point(166, 35)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(56, 13)
        Me.Label1081.TabIndex = 1653
        Me.Label1081.Text = "Back Color"
        Me.TextSubtrBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox4.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox4.Image = My.Resources.Resources.minus
        Me.TextSubtrBox4.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox4.Name = "TextSubtrBox4"
        Me.TextSubtrBox4.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox4.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox4, "Remover Texto.")
        Me.TextSubtrBox4.UseVisualStyleBackColor = True
        Me.TextSaveBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox4.FlatAppearance.BorderSize = 0
        Me.TextSaveBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox4.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox4.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox4.Name = "TextSaveBox4"
        Me.TextSaveBox4.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox4.TabIndex = 34
        Me.ToolTip2.SetToolTip(Me.TextSaveBox4, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox4.UseVisualStyleBackColor = True
        Me.TextSelectBox4.AutoSize = True
        Me.TextSelectBox4.Enabled = False
        Me.TextSelectBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox4.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox4.Name = "TextSelectBox4"
        Me.TextSelectBox4.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox4.TabIndex = 26
        Me.TextSelectBox4.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox4, "Seleccionar.")
        Me.TextSelectBox4.UseVisualStyleBackColor = True
        Me.TextAddBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox4.FlatAppearance.BorderSize = 0
        Me.TextAddBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox4.Image = My.Resources.Resources.add
        Me.TextAddBox4.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox4.Name = "TextAddBox4"
        Me.TextAddBox4.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox4.TabIndex = 50
        Me.ToolTip2.SetToolTip(Me.TextAddBox4, resources.GetString("TextAddBox4.ToolTip"))
        Me.TextAddBox4.UseVisualStyleBackColor = True
        Me.TextQtyBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox4.AutoSize = True
        Me.TextQtyBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox4.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox4.Name = "TextQtyBox4"
        Me.TextQtyBox4.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox4.TabIndex = 105
        Me.TextQtyBox4.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox4, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox4.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox4.Name = "TextInputBox4"
        Me.TextInputBox4.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox4.TabIndex = 1601
        Me.ToolTip2.SetToolTip(Me.TextInputBox4, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text" & _
        " Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cliquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El " & _
        "texto se visualizará en el Cuadro de Texto 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextListBox4.AllowDrop = True
        Me.TextListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox4.FormattingEnabled = True
        Me.TextListBox4.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox4.Name = "TextListBox4"
        Me.TextListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox4.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox4.TabIndex = 11
        Me.ToolTip2.SetToolTip(Me.TextListBox4, resources.GetString("TextListBox4.ToolTip"))
        Me.TextSizeBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox4.FlatAppearance.BorderSize = 0
        Me.TextSizeBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox4.Image = My.Resources.Resources.font
        Me.TextSizeBox4.Location = New System.Drawing.Point(82, 23)
        Me.TextSizeBox4.Name = "TextSizeBox4"
        Me.TextSizeBox4.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox4.TabIndex = 80
        Me.ToolTip2.SetToolTip(Me.TextSizeBox4, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamañ" & _
        "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox4.UseVisualStyleBackColor = True
        Me.TextTimingox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox4.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox4.MaxLength = 4
        Me.TextTimingox4.Name = "TextTimingox4"
        Me.TextTimingox4.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox4.TabIndex = 92
        Me.TextTimingox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox4, "Sequencia del tiempo.")
        Me.GroupBox30.Controls.Add(Me.LoadSelecFiles5)
        Me.GroupBox30.Controls.Add(Me.Label1101)
        Me.GroupBox30.Controls.Add(Me.Label1107)
        Me.GroupBox30.Controls.Add(Me.saveTxtList5)
        Me.GroupBox30.Controls.Add(Me.Label933)
        Me.GroupBox30.Controls.Add(Me.Label838)
        Me.GroupBox30.Controls.Add(Me.Label840)
        Me.GroupBox30.Controls.Add(Me.TextBackColor5)
        Me.GroupBox30.Controls.Add(Me.Label841)
        Me.GroupBox30.Controls.Add(Me.Label843)
        Me.GroupBox30.Controls.Add(Me.Label844)
        Me.GroupBox30.Controls.Add(Me.Label1061)
        Me.GroupBox30.Controls.Add(Me.Label1072)
        Me.GroupBox30.Controls.Add(Me.TextColorBox5)
        Me.GroupBox30.Controls.Add(Me.TextSubtrBox5)
        Me.GroupBox30.Controls.Add(Me.TextSaveBox5)
        Me.GroupBox30.Controls.Add(Me.TextAddBox5)
        Me.GroupBox30.Controls.Add(Me.TextQtyBox5)
        Me.GroupBox30.Controls.Add(Me.TextInputBox5)
        Me.GroupBox30.Controls.Add(Me.TextListBox5)
        Me.GroupBox30.Controls.Add(Me.TextSizeBox5)
        Me.GroupBox30.Controls.Add(Me.TextSelectBox5)
        Me.GroupBox30.Controls.Add(Me.TextTimingox5)
        Me.GroupBox30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox30.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.White
        Me.GroupBox30.Location = New System.Drawing.Point(4, 255)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox30.TabIndex = 1679
        Me.GroupBox30.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox30, "Text options  for Text Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Textos para e" & _
        "l Cuadro de Texto 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadSelecFiles5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles5.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles5.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles5.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles5.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles5.Name = "LoadSelecFiles5"
        Me.LoadSelecFiles5.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles5.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles5, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles5.UseVisualStyleBackColor = False
        Me.Label1101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1101.AutoSize = True
        Me.Label1101.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1101.Location = New System.Drawing.Point(704, 25)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(49, 13)
        Me.Label1101.TabIndex = 1930
        Me.Label1101.Text = "Load List"
        Me.Label1107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1107.AutoSize = True
        Me.Label1107.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1107.Location = New System.Drawing.Point(772, 25)
        Me.Label1107.Name = "Label1107"
        Me.Label1107.Size = New System.Drawing.Size(48, 13)
        Me.Label1107.TabIndex = 1929
        Me.Label1107.Text = "Save List"
        Me.saveTxtList5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList5.FlatAppearance.BorderSize = 0
        Me.saveTxtList5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList5.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList5.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList5.Name = "saveTxtList5"
        Me.saveTxtList5.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList5.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList5, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList5.UseVisualStyleBackColor = True
        Me.Label933.AutoSize = True
        Me.Label933.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label933.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label933.ForeColor = System.Drawing.Color.White
        Me.Label933.Location = New System.Drawing.Point(823, 23)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(15, 15)
        Me.Label933.TabIndex = 1671
        Me.Label933.Text = "5"
        Me.Label838.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label838.AutoSize = True
        Me.Label838.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(166, 16)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(55, 13)
        Me.Label838.TabIndex = 1652
        Me.Label838.Text = "Font Color"
        Me.Label840.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label840.AutoSize = True
        Me.Label840.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.ForeColor = System.Drawing.Color.White
        Me.Label840.Location = New System.Drawing.Point(38, 35)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(38, 13)
        Me.Label840.TabIndex = 1610
        Me.Label840.Text = "Timing"
        Me.TextBackColor5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor5.FlatAppearance.BorderSize = 0
        Me.TextBackColor5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor5.Image = My.Resources.Resources.palette
        Me.TextBackColor5.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor5.Name = "TextBackColor5"
        Me.TextBackColor5.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor5.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor5, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor5.UseVisualStyleBackColor = True
        Me.Label841.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label841.AutoSize = True
        Me.Label841.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.Location = New System.Drawing.Point(525, 25)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(25, 13)
        Me.Label841.TabIndex = 97
        Me.Label841.Text = "Add"
        Me.Label843.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label843.AutoSize = True
        Me.Label843.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.Location = New System.Drawing.Point(571, 25)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(45, 13)
        Me.Label843.TabIndex = 1596
        Me.Label843.Text = "Remove"
        Me.Label844.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label844.AutoSize = True
        Me.Label844.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(97, 25)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(48, 13)
        Me.Label844.TabIndex = 86
        Me.Label844.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1061.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1061.AutoSize = True
        Me.Label1061.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1061.Location = New System.Drawing.Point(637, 25)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(50, 13)
        Me.Label1061.TabIndex = 67
        Me.Label1061.Text = "Save Text"
        Me.Label1072.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1072.AutoSize = True
        Me.Label1072.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1072.Location = New System.Drawing.Point(166, 35)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(56, 13)
        Me.Label1072.TabIndex = 1653
        Me.Label1072.Text = "Back Color"
        Me.TextColorBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox5.FlatAppearance.BorderSize = 0
        Me.TextColorBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox5.Image = My.Resources.Resources.palette
        Me.TextColorBox5.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox5.Name = "TextColorBox5"
        Me.TextColorBox5.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox5.TabIndex = 81
        Me.ToolTip2.SetToolTip(Me.TextColorBox5, "Color de la Letra del Texto.")
        Me.TextColorBox5.UseVisualStyleBackColor = True
        Me.TextSubtrBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox5.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox5.Image = My.Resources.Resources.minus
        Me.TextSubtrBox5.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox5.Name = "TextSubtrBox5"
        Me.TextSubtrBox5.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox5.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox5, "Remover Texto.")
        Me.TextSubtrBox5.UseVisualStyleBackColor = True
        Me.TextSaveBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox5.FlatAppearance.BorderSize = 0
        Me.TextSaveBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox5.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox5.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox5.Name = "TextSaveBox5"
        Me.TextSaveBox5.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox5.TabIndex = 35
        Me.ToolTip2.SetToolTip(Me.TextSaveBox5, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox5.UseVisualStyleBackColor = True
        Me.TextAddBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox5.FlatAppearance.BorderSize = 0
        Me.TextAddBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox5.Image = My.Resources.Resources.add
        Me.TextAddBox5.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox5.Name = "TextAddBox5"
        Me.TextAddBox5.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox5.TabIndex = 51
        Me.ToolTip2.SetToolTip(Me.TextAddBox5, resources.GetString("TextAddBox5.ToolTip"))
        Me.TextAddBox5.UseVisualStyleBackColor = True
        Me.TextQtyBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox5.AutoSize = True
        Me.TextQtyBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox5.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox5.Name = "TextQtyBox5"
        Me.TextQtyBox5.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox5.TabIndex = 106
        Me.TextQtyBox5.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox5, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox5.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox5.Name = "TextInputBox5"
        Me.TextInputBox5.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox5.TabIndex = 1602
        Me.ToolTip2.SetToolTip(Me.TextInputBox5, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text" & _
        " Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cliquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El " & _
        "texto se visualizará en el Cuadro de Texto 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextListBox5.AllowDrop = True
        Me.TextListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox5.FormattingEnabled = True
        Me.TextListBox5.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox5.Name = "TextListBox5"
        Me.TextListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox5.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox5.TabIndex = 14
        Me.ToolTip2.SetToolTip(Me.TextListBox5, resources.GetString("TextListBox5.ToolTip"))
        Me.TextSizeBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox5.FlatAppearance.BorderSize = 0
        Me.TextSizeBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox5.Image = My.Resources.Resources.font
        Me.TextSizeBox5.Location = New System.Drawing.Point(82, 23)
        Me.TextSizeBox5.Name = "TextSizeBox5"
        Me.TextSizeBox5.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox5.TabIndex = 81
        Me.ToolTip2.SetToolTip(Me.TextSizeBox5, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamañ" & _
        "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox5.UseVisualStyleBackColor = True
        Me.TextSelectBox5.AutoSize = True
        Me.TextSelectBox5.Enabled = False
        Me.TextSelectBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox5.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox5.Name = "TextSelectBox5"
        Me.TextSelectBox5.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox5.TabIndex = 27
        Me.TextSelectBox5.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox5, "Seleccionar.")
        Me.TextSelectBox5.UseVisualStyleBackColor = True
        Me.TextTimingox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox5.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox5.MaxLength = 4
        Me.TextTimingox5.Name = "TextTimingox5"
        Me.TextTimingox5.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox5.TabIndex = 93
        Me.TextTimingox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox5, "Sequencia del tiempo.")
        Me.GroupBox29.Controls.Add(Me.LoadSelecFiles6)
        Me.GroupBox29.Controls.Add(Me.Label1222)
        Me.GroupBox29.Controls.Add(Me.Label1223)
        Me.GroupBox29.Controls.Add(Me.saveTxtList6)
        Me.GroupBox29.Controls.Add(Me.Label1019)
        Me.GroupBox29.Controls.Add(Me.Label824)
        Me.GroupBox29.Controls.Add(Me.Label826)
        Me.GroupBox29.Controls.Add(Me.Label827)
        Me.GroupBox29.Controls.Add(Me.TextBackColor6)
        Me.GroupBox29.Controls.Add(Me.Label828)
        Me.GroupBox29.Controls.Add(Me.Label829)
        Me.GroupBox29.Controls.Add(Me.Label830)
        Me.GroupBox29.Controls.Add(Me.Label836)
        Me.GroupBox29.Controls.Add(Me.TextSubtrBox6)
        Me.GroupBox29.Controls.Add(Me.TextColorBox6)
        Me.GroupBox29.Controls.Add(Me.TextSaveBox6)
        Me.GroupBox29.Controls.Add(Me.TextAddBox6)
        Me.GroupBox29.Controls.Add(Me.TextQtyBox6)
        Me.GroupBox29.Controls.Add(Me.TextInputBox6)
        Me.GroupBox29.Controls.Add(Me.TextListBox6)
        Me.GroupBox29.Controls.Add(Me.TextSizeBox6)
        Me.GroupBox29.Controls.Add(Me.TextTimingox6)
        Me.GroupBox29.Controls.Add(Me.TextSelectBox6)
        Me.GroupBox29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox29.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.White
        Me.GroupBox29.Location = New System.Drawing.Point(4, 310)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox29.TabIndex = 1678
        Me.GroupBox29.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox29, "Text options  for Text Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Textos para e" & _
        "l Cuadro de Texto 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadSelecFiles6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles6.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles6.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles6.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles6.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles6.Name = "LoadSelecFiles6"
        Me.LoadSelecFiles6.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles6.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles6, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles6.UseVisualStyleBackColor = False
        Me.Label1222.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1222.AutoSize = True
        Me.Label1222.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1222.Location = New System.Drawing.Point(704, 25)
        Me.Label1222.Name = "Label1222"
        Me.Label1222.Size = New System.Drawing.Size(49, 13)
        Me.Label1222.TabIndex = 1930
        Me.Label1222.Text = "Load List"
        Me.Label1223.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1223.AutoSize = True
        Me.Label1223.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1223.Location = New System.Drawing.Point(772, 25)
        Me.Label1223.Name = "Label1223"
        Me.Label1223.Size = New System.Drawing.Size(48, 13)
        Me.Label1223.TabIndex = 1929
        Me.Label1223.Text = "Save List"
        Me.saveTxtList6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList6.FlatAppearance.BorderSize = 0
        Me.saveTxtList6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList6.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList6.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList6.Name = "saveTxtList6"
        Me.saveTxtList6.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList6.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList6, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList6.UseVisualStyleBackColor = True
        Me.Label1019.AutoSize = True
        Me.Label1019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1019.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1019.ForeColor = System.Drawing.Color.White
        Me.Label1019.Location = New System.Drawing.Point(823, 23)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(15, 15)
        Me.Label1019.TabIndex = 1671
        Me.Label1019.Text = "6"
        Me.Label824.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label824.AutoSize = True
        Me.Label824.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label824.Location = New System.Drawing.Point(166, 16)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(55, 13)
        Me.Label824.TabIndex = 1652
        Me.Label824.Text = "Font Color"
        Me.Label826.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label826.AutoSize = True
        Me.Label826.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label826.ForeColor = System.Drawing.Color.White
        Me.Label826.Location = New System.Drawing.Point(38, 35)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(38, 13)
        Me.Label826.TabIndex = 1610
        Me.Label826.Text = "Timing"
        Me.Label827.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label827.AutoSize = True
        Me.Label827.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label827.Location = New System.Drawing.Point(525, 25)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(25, 13)
        Me.Label827.TabIndex = 97
        Me.Label827.Text = "Add"
        Me.TextBackColor6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor6.FlatAppearance.BorderSize = 0
        Me.TextBackColor6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor6.Image = My.Resources.Resources.palette
        Me.TextBackColor6.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor6.Name = "TextBackColor6"
        Me.TextBackColor6.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor6.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor6, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor6.UseVisualStyleBackColor = True
        Me.Label828.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label828.AutoSize = True
        Me.Label828.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label828.Location = New System.Drawing.Point(571, 25)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(45, 13)
        Me.Label828.TabIndex = 1596
        Me.Label828.Text = "Remove"
        Me.Label829.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label829.AutoSize = True
        Me.Label829.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.Location = New System.Drawing.Point(97, 25)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(48, 13)
        Me.Label829.TabIndex = 86
        Me.Label829.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label830.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(637, 25)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(50, 13)
        Me.Label830.TabIndex = 67
        Me.Label830.Text = "Save Text"
        Me.Label836.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label836.AutoSize = True
        Me.Label836.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label836.Location = New System.Drawing.Point(166, 35)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(56, 13)
        Me.Label836.TabIndex = 1653
        Me.Label836.Text = "Back Color"
        Me.TextSubtrBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox6.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox6.Image = My.Resources.Resources.minus
        Me.TextSubtrBox6.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox6.Name = "TextSubtrBox6"
        Me.TextSubtrBox6.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox6.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox6, "Remover Texto.")
        Me.TextSubtrBox6.UseVisualStyleBackColor = True
        Me.TextColorBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox6.FlatAppearance.BorderSize = 0
        Me.TextColorBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox6.Image = My.Resources.Resources.palette
        Me.TextColorBox6.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox6.Name = "TextColorBox6"
        Me.TextColorBox6.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox6.TabIndex = 82
        Me.ToolTip2.SetToolTip(Me.TextColorBox6, "Color de la Letra del Texto.")
        Me.TextColorBox6.UseVisualStyleBackColor = True
        Me.TextSaveBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox6.FlatAppearance.BorderSize = 0
        Me.TextSaveBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox6.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox6.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox6.Name = "TextSaveBox6"
        Me.TextSaveBox6.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox6.TabIndex = 36
        Me.ToolTip2.SetToolTip(Me.TextSaveBox6, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
    End Sub

End Class
