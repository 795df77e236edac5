Option Compare Text

Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.TextSaveBox6.UseVisualStyleBackColor = True
        Me.TextAddBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox6.FlatAppearance.BorderSize = 0
        Me.TextAddBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox6.Image = My.Resources.Resources.add
        Me.TextAddBox6.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox6.Name = "TextAddBox6"
        Me.TextAddBox6.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox6.TabIndex = 52
        Me.ToolTip2.SetToolTip(Me.TextAddBox6, resources.GetString("TextAddBox6.ToolTip"))
        Me.TextAddBox6.UseVisualStyleBackColor = True
        Me.TextQtyBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox6.AutoSize = True
        Me.TextQtyBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox6.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox6.Name = "TextQtyBox6"
        Me.TextQtyBox6.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox6.TabIndex = 107
        Me.TextQtyBox6.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox6, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox6.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox6.Name = "TextInputBox6"
        Me.TextInputBox6.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox6.TabIndex = 1603
        Me.ToolTip2.SetToolTip(Me.TextInputBox6, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cl" & _
                "iquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El texto se visualizará en el Cuadro de Texto 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextListBox6.AllowDrop = True
        Me.TextListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox6.FormattingEnabled = True
        Me.TextListBox6.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox6.Name = "TextListBox6"
        Me.TextListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox6.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox6.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.TextListBox6, resources.GetString("TextListBox6.ToolTip"))
        Me.TextSizeBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox6.FlatAppearance.BorderSize = 0
        Me.TextSizeBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox6.Image = My.Resources.Resources.font
        Me.TextSizeBox6.Location = New System.Drawing.Point(82, 23)
        Me.TextSizeBox6.Name = "TextSizeBox6"
        Me.TextSizeBox6.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox6.TabIndex = 82
        Me.ToolTip2.SetToolTip(Me.TextSizeBox6, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox6.UseVisualStyleBackColor = True
        Me.TextTimingox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox6.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox6.MaxLength = 4
        Me.TextTimingox6.Name = "TextTimingox6"
        Me.TextTimingox6.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox6.TabIndex = 94
        Me.TextTimingox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox6, "Sequencia del tiempo.")
        Me.TextSelectBox6.AutoSize = True
        Me.TextSelectBox6.Enabled = False
        Me.TextSelectBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox6.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox6.Name = "TextSelectBox6"
        Me.TextSelectBox6.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox6.TabIndex = 28
        Me.TextSelectBox6.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox6, "Seleccionar.")
        Me.TextSelectBox6.UseVisualStyleBackColor = True
        Me.GroupBox28.Controls.Add(Me.LoadSelecFiles7)
        Me.GroupBox28.Controls.Add(Me.Label1229)
        Me.GroupBox28.Controls.Add(Me.Label1277)
        Me.GroupBox28.Controls.Add(Me.saveTxtList7)
        Me.GroupBox28.Controls.Add(Me.Label1025)
        Me.GroupBox28.Controls.Add(Me.Label36)
        Me.GroupBox28.Controls.Add(Me.Label817)
        Me.GroupBox28.Controls.Add(Me.Label818)
        Me.GroupBox28.Controls.Add(Me.Label819)
        Me.GroupBox28.Controls.Add(Me.TextBackColor7)
        Me.GroupBox28.Controls.Add(Me.Label820)
        Me.GroupBox28.Controls.Add(Me.Label821)
        Me.GroupBox28.Controls.Add(Me.Label823)
        Me.GroupBox28.Controls.Add(Me.TextSubtrBox7)
        Me.GroupBox28.Controls.Add(Me.TextSaveBox7)
        Me.GroupBox28.Controls.Add(Me.TextColorBox7)
        Me.GroupBox28.Controls.Add(Me.TextAddBox7)
        Me.GroupBox28.Controls.Add(Me.TextQtyBox7)
        Me.GroupBox28.Controls.Add(Me.TextInputBox7)
        Me.GroupBox28.Controls.Add(Me.TextListBox7)
        Me.GroupBox28.Controls.Add(Me.TextSizeBox7)
        Me.GroupBox28.Controls.Add(Me.TextTimingox7)
        Me.GroupBox28.Controls.Add(Me.TextSelectBox7)
        Me.GroupBox28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.White
        Me.GroupBox28.Location = New System.Drawing.Point(4, 365)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox28.TabIndex = 1677
        Me.GroupBox28.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox28, "Text options  for Text Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Textos para el Cuadro de Texto 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.LoadSelecFiles7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles7.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles7.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles7.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles7.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles7.Name = "LoadSelecFiles7"
        Me.LoadSelecFiles7.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles7.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles7, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles7.UseVisualStyleBackColor = False
        Me.Label1229.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1229.AutoSize = True
        Me.Label1229.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1229.Location = New System.Drawing.Point(704, 25)
        Me.Label1229.Name = "Label1229"
        Me.Label1229.Size = New System.Drawing.Size(49, 13)
        Me.Label1229.TabIndex = 1930
        Me.Label1229.Text = "Load List"
        Me.Label1277.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1277.AutoSize = True
        Me.Label1277.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1277.Location = New System.Drawing.Point(772, 25)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(48, 13)
        Me.Label1277.TabIndex = 1929
        Me.Label1277.Text = "Save List"
        Me.saveTxtList7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList7.FlatAppearance.BorderSize = 0
        Me.saveTxtList7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList7.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList7.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList7.Name = "saveTxtList7"
        Me.saveTxtList7.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList7.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList7, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList7.UseVisualStyleBackColor = True
        Me.Label1025.AutoSize = True
        Me.Label1025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1025.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1025.ForeColor = System.Drawing.Color.White
        Me.Label1025.Location = New System.Drawing.Point(823, 23)
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Size = New System.Drawing.Size(15, 15)
        Me.Label1025.TabIndex = 1671
        Me.Label1025.Text = "7"
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(166, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 13)
        Me.Label36.TabIndex = 1652
        Me.Label36.Text = "Font Color"
        Me.Label817.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label817.AutoSize = True
        Me.Label817.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label817.ForeColor = System.Drawing.Color.White
        Me.Label817.Location = New System.Drawing.Point(38, 35)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(38, 13)
        Me.Label817.TabIndex = 1610
        Me.Label817.Text = "Timing"
        Me.Label818.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label818.AutoSize = True
        Me.Label818.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label818.Location = New System.Drawing.Point(525, 25)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(25, 13)
        Me.Label818.TabIndex = 97
        Me.Label818.Text = "Add"
        Me.Label819.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label819.AutoSize = True
        Me.Label819.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label819.Location = New System.Drawing.Point(571, 25)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(45, 13)
        Me.Label819.TabIndex = 1596
        Me.Label819.Text = "Remove"
        Me.TextBackColor7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor7.FlatAppearance.BorderSize = 0
        Me.TextBackColor7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor7.Image = My.Resources.Resources.palette
        Me.TextBackColor7.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor7.Name = "TextBackColor7"
        Me.TextBackColor7.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor7.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor7, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor7.UseVisualStyleBackColor = True
        Me.Label820.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label820.AutoSize = True
        Me.Label820.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label820.Location = New System.Drawing.Point(97, 25)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(48, 13)
        Me.Label820.TabIndex = 86
        Me.Label820.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label821.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label821.AutoSize = True
        Me.Label821.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label821.Location = New System.Drawing.Point(637, 25)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(50, 13)
        Me.Label821.TabIndex = 67
        Me.Label821.Text = "Save Text"
        Me.Label823.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label823.AutoSize = True
        Me.Label823.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label823.Location = New System.Drawing.Point(166, 35)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(56, 13)
        Me.Label823.TabIndex = 1653
        Me.Label823.Text = "Back Color"
        Me.TextSubtrBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox7.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox7.Image = My.Resources.Resources.minus
        Me.TextSubtrBox7.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox7.Name = "TextSubtrBox7"
        Me.TextSubtrBox7.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox7.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox7, "Remover Texto.")
        Me.TextSubtrBox7.UseVisualStyleBackColor = True
        Me.TextSaveBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox7.FlatAppearance.BorderSize = 0
        Me.TextSaveBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox7.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox7.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox7.Name = "TextSaveBox7"
        Me.TextSaveBox7.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox7.TabIndex = 37
        Me.ToolTip2.SetToolTip(Me.TextSaveBox7, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox7.UseVisualStyleBackColor = True
        Me.TextColorBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox7.FlatAppearance.BorderSize = 0
        Me.TextColorBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox7.Image = My.Resources.Resources.palette
        Me.TextColorBox7.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox7.Name = "TextColorBox7"
        Me.TextColorBox7.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox7.TabIndex = 83
        Me.ToolTip2.SetToolTip(Me.TextColorBox7, "Color de la Letra del Texto.")
        Me.TextColorBox7.UseVisualStyleBackColor = True
        Me.TextAddBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox7.FlatAppearance.BorderSize = 0
        Me.TextAddBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox7.Image = My.Resources.Resources.add
        Me.TextAddBox7.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox7.Name = "TextAddBox7"
        Me.TextAddBox7.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox7.TabIndex = 53
        Me.ToolTip2.SetToolTip(Me.TextAddBox7, resources.GetString("TextAddBox7.ToolTip"))
        Me.TextAddBox7.UseVisualStyleBackColor = True
        Me.TextQtyBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox7.AutoSize = True
        Me.TextQtyBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox7.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox7.Name = "TextQtyBox7"
        Me.TextQtyBox7.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox7.TabIndex = 108
        Me.TextQtyBox7.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox7, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox7.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox7.Name = "TextInputBox7"
        Me.TextInputBox7.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox7.TabIndex = 1604
        Me.ToolTip2.SetToolTip(Me.TextInputBox7, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cl" & _
                "iquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El texto se visualizará en el Cuadro de Texto 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextListBox7.AllowDrop = True
        Me.TextListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox7.FormattingEnabled = True
        Me.TextListBox7.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox7.Name = "TextListBox7"
        Me.TextListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox7.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox7.TabIndex = 19
        Me.ToolTip2.SetToolTip(Me.TextListBox7, resources.GetString("TextListBox7.ToolTip"))
        Me.TextSizeBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox7.FlatAppearance.BorderSize = 0
        Me.TextSizeBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox7.Image = My.Resources.Resources.font
        Me.TextSizeBox7.Location = New System.Drawing.Point(82, 23)
        Me.TextSizeBox7.Name = "TextSizeBox7"
        Me.TextSizeBox7.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox7.TabIndex = 83
        Me.ToolTip2.SetToolTip(Me.TextSizeBox7, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox7.UseVisualStyleBackColor = True
        Me.TextTimingox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox7.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox7.MaxLength = 4
        Me.TextTimingox7.Name = "TextTimingox7"
        Me.TextTimingox7.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox7.TabIndex = 95
        Me.TextTimingox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox7, "Sequencia del tiempo.")
        Me.TextSelectBox7.AutoSize = True
        Me.TextSelectBox7.Enabled = False
        Me.TextSelectBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox7.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox7.Name = "TextSelectBox7"
        Me.TextSelectBox7.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox7.TabIndex = 29
        Me.TextSelectBox7.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox7, "Seleccionar.")
        Me.TextSelectBox7.UseVisualStyleBackColor = True
        Me.GroupBox27.Controls.Add(Me.LoadSelecFiles8)
        Me.GroupBox27.Controls.Add(Me.Label1278)
        Me.GroupBox27.Controls.Add(Me.Label1279)
        Me.GroupBox27.Controls.Add(Me.saveTxtList8)
        Me.GroupBox27.Controls.Add(Me.Label1039)
        Me.GroupBox27.Controls.Add(Me.Label1069)
        Me.GroupBox27.Controls.Add(Me.TextBackColor8)
        Me.GroupBox27.Controls.Add(Me.Label1063)
        Me.GroupBox27.Controls.Add(Me.Label1064)
        Me.GroupBox27.Controls.Add(Me.Label1065)
        Me.GroupBox27.Controls.Add(Me.Label1066)
        Me.GroupBox27.Controls.Add(Me.Label1067)
        Me.GroupBox27.Controls.Add(Me.TextColorBox8)
        Me.GroupBox27.Controls.Add(Me.Label1070)
        Me.GroupBox27.Controls.Add(Me.TextSaveBox8)
        Me.GroupBox27.Controls.Add(Me.TextSubtrBox8)
        Me.GroupBox27.Controls.Add(Me.TextAddBox8)
        Me.GroupBox27.Controls.Add(Me.TextQtyBox8)
        Me.GroupBox27.Controls.Add(Me.TextInputBox8)
        Me.GroupBox27.Controls.Add(Me.TextListBox8)
        Me.GroupBox27.Controls.Add(Me.TextSizeBox8)
        Me.GroupBox27.Controls.Add(Me.TextTimingox8)
        Me.GroupBox27.Controls.Add(Me.TextSelectBox8)
        Me.GroupBox27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.White
        Me.GroupBox27.Location = New System.Drawing.Point(4, 420)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox27.TabIndex = 1676
        Me.GroupBox27.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox27, "Text options  for Text Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Textos para el Cuadro de Texto 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.LoadSelecFiles8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles8.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles8.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles8.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles8.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles8.Name = "LoadSelecFiles8"
        Me.LoadSelecFiles8.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles8.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles8, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles8.UseVisualStyleBackColor = False
        Me.Label1278.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1278.AutoSize = True
        Me.Label1278.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1278.Location = New System.Drawing.Point(704, 25)
        Me.Label1278.Name = "Label1278"
        Me.Label1278.Size = New System.Drawing.Size(49, 13)
        Me.Label1278.TabIndex = 1930
        Me.Label1278.Text = "Load List"
        Me.Label1279.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1279.AutoSize = True
        Me.Label1279.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1279.Location = New System.Drawing.Point(772, 25)
        Me.Label1279.Name = "Label1279"
        Me.Label1279.Size = New System.Drawing.Size(48, 13)
        Me.Label1279.TabIndex = 1929
        Me.Label1279.Text = "Save List"
        Me.saveTxtList8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList8.FlatAppearance.BorderSize = 0
        Me.saveTxtList8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList8.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList8.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList8.Name = "saveTxtList8"
        Me.saveTxtList8.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList8.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList8, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList8.UseVisualStyleBackColor = True
        Me.Label1039.AutoSize = True
        Me.Label1039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1039.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1039.ForeColor = System.Drawing.Color.White
        Me.Label1039.Location = New System.Drawing.Point(823, 23)
        Me.Label1039.Name = "Label1039"
        Me.Label1039.Size = New System.Drawing.Size(15, 15)
        Me.Label1039.TabIndex = 1671
        Me.Label1039.Text = "8"
        Me.Label1069.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1069.AutoSize = True
        Me.Label1069.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1069.Location = New System.Drawing.Point(166, 16)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(55, 13)
        Me.Label1069.TabIndex = 1652
        Me.Label1069.Text = "Font Color"
        Me.TextBackColor8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor8.FlatAppearance.BorderSize = 0
        Me.TextBackColor8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor8.Image = My.Resources.Resources.palette
        Me.TextBackColor8.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor8.Name = "TextBackColor8"
        Me.TextBackColor8.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor8.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor8, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor8.UseVisualStyleBackColor = True
        Me.Label1063.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1063.AutoSize = True
        Me.Label1063.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1063.ForeColor = System.Drawing.Color.White
        Me.Label1063.Location = New System.Drawing.Point(38, 35)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(38, 13)
        Me.Label1063.TabIndex = 1610
        Me.Label1063.Text = "Timing"
        Me.Label1064.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1064.AutoSize = True
        Me.Label1064.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1064.Location = New System.Drawing.Point(525, 25)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(25, 13)
        Me.Label1064.TabIndex = 97
        Me.Label1064.Text = "Add"
        Me.Label1065.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1065.AutoSize = True
        Me.Label1065.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1065.Location = New System.Drawing.Point(571, 25)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(45, 13)
        Me.Label1065.TabIndex = 1596
        Me.Label1065.Text = "Remove"
        Me.Label1066.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1066.AutoSize = True
        Me.Label1066.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1066.Location = New System.Drawing.Point(97, 25)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(48, 13)
        Me.Label1066.TabIndex = 86
        Me.Label1066.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1067.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1067.AutoSize = True
        Me.Label1067.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1067.Location = New System.Drawing.Point(637, 25)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(50, 13)
        Me.Label1067.TabIndex = 67
        Me.Label1067.Text = "Save Text"
        Me.TextColorBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox8.FlatAppearance.BorderSize = 0
        Me.TextColorBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox8.Image = My.Resources.Resources.palette
        Me.TextColorBox8.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox8.Name = "TextColorBox8"
        Me.TextColorBox8.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox8.TabIndex = 84
        Me.ToolTip2.SetToolTip(Me.TextColorBox8, "Color de la Letra del Texto.")
        Me.TextColorBox8.UseVisualStyleBackColor = True
        Me.Label1070.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1070.AutoSize = True
        Me.Label1070.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1070.Location = New System.Drawing.Point(166, 35)
        Me.Label1070.Name = "Label1070"
        Me.Label1070.Size = New System.Drawing.Size(56, 13)
        Me.Label1070.TabIndex = 1653
        Me.Label1070.Text = "Back Color"
        Me.TextSaveBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox8.FlatAppearance.BorderSize = 0
        Me.TextSaveBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox8.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox8.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox8.Name = "TextSaveBox8"
        Me.TextSaveBox8.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox8.TabIndex = 38
        Me.ToolTip2.SetToolTip(Me.TextSaveBox8, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox8.UseVisualStyleBackColor = True
        Me.TextSubtrBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox8.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox8.Image = My.Resources.Resources.minus
        Me.TextSubtrBox8.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox8.Name = "TextSubtrBox8"
        Me.TextSubtrBox8.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox8.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox8, "Remover Texto.")
        Me.TextSubtrBox8.UseVisualStyleBackColor = True
        Me.TextAddBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox8.FlatAppearance.BorderSize = 0
        Me.TextAddBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox8.Image = My.Resources.Resources.add
        Me.TextAddBox8.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox8.Name = "TextAddBox8"
        Me.TextAddBox8.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox8.TabIndex = 54
        Me.ToolTip2.SetToolTip(Me.TextAddBox8, resources.GetString("TextAddBox8.ToolTip"))
        Me.TextAddBox8.UseVisualStyleBackColor = True
        Me.TextQtyBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox8.AutoSize = True
        Me.TextQtyBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox8.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox8.Name = "TextQtyBox8"
        Me.TextQtyBox8.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox8.TabIndex = 109
        Me.TextQtyBox8.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox8, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextInputBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox8.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox8.Name = "TextInputBox8"
        Me.TextInputBox8.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox8.TabIndex = 1605
        Me.ToolTip2.SetToolTip(Me.TextInputBox8, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cl" & _
                "iquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El texto se visualizará en el Cuadro de Texto 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextListBox8.AllowDrop = True
        Me.TextListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox8.FormattingEnabled = True
        Me.TextListBox8.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox8.Name = "TextListBox8"
        Me.TextListBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox8.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox8.TabIndex = 22
        Me.ToolTip2.SetToolTip(Me.TextListBox8, resources.GetString("TextListBox8.ToolTip"))
        Me.TextSizeBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox8.FlatAppearance.BorderSize = 0
        Me.TextSizeBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox8.Image = My.Resources.Resources.font
        Me.TextSizeBox8.Location = New System.Drawing.Point(82, 23)
        Me.TextSizeBox8.Name = "TextSizeBox8"
        Me.TextSizeBox8.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox8.TabIndex = 84
        Me.ToolTip2.SetToolTip(Me.TextSizeBox8, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox8.UseVisualStyleBackColor = True
        Me.TextTimingox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox8.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox8.MaxLength = 4
        Me.TextTimingox8.Name = "TextTimingox8"
        Me.TextTimingox8.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox8.TabIndex = 96
        Me.TextTimingox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox8, "Sequencia del tiempo.")
        Me.TextSelectBox8.AutoSize = True
        Me.TextSelectBox8.Enabled = False
        Me.TextSelectBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox8.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox8.Name = "TextSelectBox8"
        Me.TextSelectBox8.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox8.TabIndex = 30
        Me.TextSelectBox8.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox8, "Seleccionar.")
        Me.TextSelectBox8.UseVisualStyleBackColor = True
        Me.TabControl13.Controls.Add(Me.TabPage46)
        Me.TabControl13.Controls.Add(Me.TabPage57)
        Me.TabControl13.Controls.Add(Me.TabPage58)
        Me.TabControl13.Location = New System.Drawing.Point(4, 484)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(844, 77)
        Me.TabControl13.TabIndex = 1668
        Me.TabPage46.BackColor = System.Drawing.Color.Black
        Me.TabPage46.Controls.Add(Me.ExtendTextInsideTxts)
        Me.TabPage46.Controls.Add(Me.ExtToMainTextsChk)
        Me.TabPage46.Controls.Add(Me.ExtendTextsToPopOuts)
        Me.TabPage46.Controls.Add(Me.ExtToCollWtextChk)
        Me.TabPage46.Controls.Add(Me.ActivarTextSelectores1)
        Me.TabPage46.Controls.Add(Me.CloseWebPagTexto1)
        Me.TabPage46.Controls.Add(Me.ResetSvedTexts)
        Me.TabPage46.Controls.Add(Me.Label334)
        Me.TabPage46.Controls.Add(Me.TextRandomChk1)
        Me.TabPage46.Controls.Add(Me.TextRepetirChk1)
        Me.TabPage46.Controls.Add(Me.EraseAllTexts)
        Me.TabPage46.Controls.Add(Me.Label892)
        Me.TabPage46.Controls.Add(Me.TextSvedSelect1)
        Me.TabPage46.Controls.Add(Me.Label699)
        Me.TabPage46.Location = New System.Drawing.Point(4, 22)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(836, 51)
        Me.TabPage46.TabIndex = 0
        Me.TabPage46.Text = "Texts Options - Opciones de Textos"
        Me.ExtendTextInsideTxts.AutoSize = True
        Me.ExtendTextInsideTxts.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtendTextInsideTxts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendTextInsideTxts.Location = New System.Drawing.Point(516, 8)
        Me.ExtendTextInsideTxts.Name = "ExtendTextInsideTxts"
        Me.ExtendTextInsideTxts.Size = New System.Drawing.Size(148, 17)
        Me.ExtendTextInsideTxts.TabIndex = 1667
        Me.ExtendTextInsideTxts.Text = "Extend Texts to Cover Texts"
        Me.ToolTip1.SetToolTip(Me.ExtendTextInsideTxts, "Extender a los Textos Saltantes. Applicar control del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estilo, tamaño y color de los textos.")
        Me.ExtendTextInsideTxts.UseVisualStyleBackColor = True
        Me.ExtToMainTextsChk.AutoSize = True
        Me.ExtToMainTextsChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtToMainTextsChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtToMainTextsChk.Location = New System.Drawing.Point(148, 28)
        Me.ExtToMainTextsChk.Name = "ExtToMainTextsChk"
        Me.ExtToMainTextsChk.Size = New System.Drawing.Size(174, 17)
        Me.ExtToMainTextsChk.TabIndex = 1666
        Me.ExtToMainTextsChk.Text = "Extend to Main Controllers Texts"
        Me.ExtToMainTextsChk.UseVisualStyleBackColor = True
        Me.ExtendTextsToPopOuts.AutoSize = True
        Me.ExtendTextsToPopOuts.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtendTextsToPopOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendTextsToPopOuts.Location = New System.Drawing.Point(334, 28)
        Me.ExtendTextsToPopOuts.Name = "ExtendTextsToPopOuts"
        Me.ExtendTextsToPopOuts.Size = New System.Drawing.Size(163, 17)
        Me.ExtendTextsToPopOuts.TabIndex = 1665
        Me.ExtendTextsToPopOuts.Text = "Extend Texts to Texts Pop Outs"
        Me.ToolTip1.SetToolTip(Me.ExtendTextsToPopOuts, "Extender a los Textos Saltantes. Applicar control del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estilo, tamaño y color de los textos.")
        Me.ExtendTextsToPopOuts.UseVisualStyleBackColor = True
        Me.ExtToCollWtextChk.AutoSize = True
        Me.ExtToCollWtextChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ExtToCollWtextChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtToCollWtextChk.Location = New System.Drawing.Point(334, 7)
        Me.ExtToCollWtextChk.Name = "ExtToCollWtextChk"
        Me.ExtToCollWtextChk.Size = New System.Drawing.Size(148, 17)
        Me.ExtToCollWtextChk.TabIndex = 1664
        Me.ExtToCollWtextChk.Text = "Extend to Collage with Text"
        Me.ExtToCollWtextChk.UseVisualStyleBackColor = True
        Me.ActivarTextSelectores1.AutoSize = True
        Me.ActivarTextSelectores1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivarTextSelectores1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarTextSelectores1.ForeColor = System.Drawing.Color.White
        Me.ActivarTextSelectores1.Location = New System.Drawing.Point(6, 7)
        Me.ActivarTextSelectores1.Name = "ActivarTextSelectores1"
        Me.ActivarTextSelectores1.Size = New System.Drawing.Size(128, 17)
        Me.ActivarTextSelectores1.TabIndex = 1655
        Me.ActivarTextSelectores1.Text = "Activate Text Selectors"
        Me.ToolTip2.SetToolTip(Me.ActivarTextSelectores1, "Activar Selectores de Textos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ActivarTextSelectores1.UseVisualStyleBackColor = True
        Me.CloseWebPagTexto1.BackColor = System.Drawing.Color.Transparent
        Me.CloseWebPagTexto1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWebPagTexto1.Image = My.Resources.Resources.power_off
        Me.CloseWebPagTexto1.Location = New System.Drawing.Point(813, 17)
        Me.CloseWebPagTexto1.Name = "CloseWebPagTexto1"
        Me.CloseWebPagTexto1.Size = New System.Drawing.Size(16, 16)
        Me.CloseWebPagTexto1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWebPagTexto1.TabIndex = 1654
        Me.CloseWebPagTexto1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWebPagTexto1, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        Me.ResetSvedTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetSvedTexts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetSvedTexts.FlatAppearance.BorderSize = 0
        Me.ResetSvedTexts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetSvedTexts.Image = My.Resources.Resources.bullet_add_1
        Me.ResetSvedTexts.Location = New System.Drawing.Point(685, 27)
        Me.ResetSvedTexts.Name = "ResetSvedTexts"
        Me.ResetSvedTexts.Size = New System.Drawing.Size(15, 15)
        Me.ResetSvedTexts.TabIndex = 1662
        Me.ToolTip2.SetToolTip(Me.ResetSvedTexts, "Reset Saved Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear las Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResetSvedTexts.UseVisualStyleBackColor = True
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.White
        Me.Label334.Location = New System.Drawing.Point(700, 29)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(90, 13)
        Me.Label334.TabIndex = 1663
        Me.Label334.Text = "Reset Saved Texts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextRandomChk1.AutoSize = True
        Me.TextRandomChk1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextRandomChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextRandomChk1.ForeColor = System.Drawing.Color.White
        Me.TextRandomChk1.Location = New System.Drawing.Point(148, 7)
        Me.TextRandomChk1.Name = "TextRandomChk1"
        Me.TextRandomChk1.Size = New System.Drawing.Size(93, 17)
        Me.TextRandomChk1.TabIndex = 1657
        Me.TextRandomChk1.Text = "Random Select"
        Me.ToolTip2.SetToolTip(Me.TextRandomChk1, "Selecciones Al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextRandomChk1.UseVisualStyleBackColor = True
        Me.TextRepetirChk1.AutoSize = True
        Me.TextRepetirChk1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextRepetirChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextRepetirChk1.ForeColor = System.Drawing.Color.White
        Me.TextRepetirChk1.Location = New System.Drawing.Point(6, 27)
        Me.TextRepetirChk1.Name = "TextRepetirChk1"
        Me.TextRepetirChk1.Size = New System.Drawing.Size(71, 17)
        Me.TextRepetirChk1.TabIndex = 1656
        Me.TextRepetirChk1.Text = "Repeat All"
        Me.ToolTip2.SetToolTip(Me.TextRepetirChk1, "Repetir Todos.")
        Me.TextRepetirChk1.UseVisualStyleBackColor = True
        Me.EraseAllTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllTexts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllTexts.FlatAppearance.BorderSize = 0
        Me.EraseAllTexts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllTexts.Image = My.Resources.Resources.bullet_add_1
        Me.EraseAllTexts.Location = New System.Drawing.Point(513, 27)
        Me.EraseAllTexts.Name = "EraseAllTexts"
        Me.EraseAllTexts.Size = New System.Drawing.Size(15, 15)
        Me.EraseAllTexts.TabIndex = 1661
        Me.ToolTip2.SetToolTip(Me.EraseAllTexts, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Control Para Remover todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Selecciones.")
        Me.EraseAllTexts.UseVisualStyleBackColor = True
        Me.Label892.AutoSize = True
        Me.Label892.ForeColor = System.Drawing.Color.White
        Me.Label892.Location = New System.Drawing.Point(530, 29)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(109, 13)
        Me.Label892.TabIndex = 1660
        Me.Label892.Text = "Remove All Selections" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextSvedSelect1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSvedSelect1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSvedSelect1.FlatAppearance.BorderSize = 0
        Me.TextSvedSelect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSvedSelect1.Image = My.Resources.Resources.bullet_add_1
        Me.TextSvedSelect1.Location = New System.Drawing.Point(685, 9)
        Me.TextSvedSelect1.Name = "TextSvedSelect1"
        Me.TextSvedSelect1.Size = New System.Drawing.Size(15, 15)
        Me.TextSvedSelect1.TabIndex = 1659
    End Sub
End Class
