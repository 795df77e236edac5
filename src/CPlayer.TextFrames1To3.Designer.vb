Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved1, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad" & _
                " de Fotografías Mostradas.")
        Me.TabPage30.BackColor = System.Drawing.Color.Black
        Me.TabPage30.Controls.Add(Me.Label1054)
        Me.TabPage30.Controls.Add(Me.Button15)
        Me.TabPage30.Controls.Add(Me.GroupBox34)
        Me.TabPage30.Controls.Add(Me.GroupBox33)
        Me.TabPage30.Controls.Add(Me.GroupBox32)
        Me.TabPage30.Controls.Add(Me.GroupBox31)
        Me.TabPage30.Controls.Add(Me.GroupBox30)
        Me.TabPage30.Controls.Add(Me.GroupBox29)
        Me.TabPage30.Controls.Add(Me.GroupBox28)
        Me.TabPage30.Controls.Add(Me.GroupBox27)
        Me.TabPage30.Controls.Add(Me.TabControl13)
        Me.TabPage30.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage30.ForeColor = System.Drawing.Color.White
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(854, 571)
        Me.TabPage30.TabIndex = 4
        Me.TabPage30.Text = "Texts Lists Options"
        '
        'Label1054
        '
        Me.Label1054.AutoSize = True
        Me.Label1054.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label1054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1054.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1054.ForeColor = System.Drawing.Color.White
        Me.Label1054.Location = New System.Drawing.Point(319, 11)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(199, 18)
        Me.Label1054.TabIndex = 1751
        Me.Label1054.Text = "TEXTS PLAYLIST CENTER"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(0, 19)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(868, 1)
        Me.Button15.TabIndex = 1750
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.LoadSelecFiles)
        Me.GroupBox34.Controls.Add(Me.Label1068)
        Me.GroupBox34.Controls.Add(Me.Label1062)
        Me.GroupBox34.Controls.Add(Me.saveTxtList)
        Me.GroupBox34.Controls.Add(Me.Label910)
        Me.GroupBox34.Controls.Add(Me.TextSelectBox1)
        Me.GroupBox34.Controls.Add(Me.TextColorBox1)
        Me.GroupBox34.Controls.Add(Me.TextTimingox1)
        Me.GroupBox34.Controls.Add(Me.TextSizeBox1)
        Me.GroupBox34.Controls.Add(Me.TextBackColor1)
        Me.GroupBox34.Controls.Add(Me.Label1100)
        Me.GroupBox34.Controls.Add(Me.TextSubtrBox1)
        Me.GroupBox34.Controls.Add(Me.TextAddBox1)
        Me.GroupBox34.Controls.Add(Me.TextListBox1)
        Me.GroupBox34.Controls.Add(Me.TextQtyBox1)
        Me.GroupBox34.Controls.Add(Me.TextInputBox1)
        Me.GroupBox34.Controls.Add(Me.TextSaveBox1)
        Me.GroupBox34.Controls.Add(Me.Label1102)
        Me.GroupBox34.Controls.Add(Me.Label1103)
        Me.GroupBox34.Controls.Add(Me.Label1104)
        Me.GroupBox34.Controls.Add(Me.Label1105)
        Me.GroupBox34.Controls.Add(Me.Label1106)
        Me.GroupBox34.Controls.Add(Me.Label1108)
        Me.GroupBox34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.White
        Me.GroupBox34.Location = New System.Drawing.Point(4, 35)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox34.TabIndex = 1683
        Me.GroupBox34.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox34, "Text options  for Text Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de Textos para el Cuadro de Texto 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles
        '
        Me.LoadSelecFiles.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles.Name = "LoadSelecFiles"
        Me.LoadSelecFiles.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles.TabIndex = 1927
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles.UseVisualStyleBackColor = False
        '
        'Label1068
        '
        Me.Label1068.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1068.AutoSize = True
        Me.Label1068.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1068.Location = New System.Drawing.Point(704, 25)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(49, 13)
        Me.Label1068.TabIndex = 1921
        Me.Label1068.Text = "Load List"
        '
        'Label1062
        '
        Me.Label1062.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1062.AutoSize = True
        Me.Label1062.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1062.Location = New System.Drawing.Point(772, 25)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(48, 13)
        Me.Label1062.TabIndex = 1919
        Me.Label1062.Text = "Save List"
        '
        'saveTxtList
        '
        Me.saveTxtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList.FlatAppearance.BorderSize = 0
        Me.saveTxtList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList.Name = "saveTxtList"
        Me.saveTxtList.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList.TabIndex = 1918
        Me.ToolTip2.SetToolTip(Me.saveTxtList, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList.UseVisualStyleBackColor = True
        '
        'Label910
        '
        Me.Label910.AutoSize = True
        Me.Label910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label910.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label910.ForeColor = System.Drawing.Color.White
        Me.Label910.Location = New System.Drawing.Point(823, 23)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(15, 15)
        Me.Label910.TabIndex = 1669
        Me.Label910.Text = "1"
        '
        'TextSelectBox1
        '
        Me.TextSelectBox1.AutoSize = True
        Me.TextSelectBox1.Enabled = False
        Me.TextSelectBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox1.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox1.Name = "TextSelectBox1"
        Me.TextSelectBox1.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox1.TabIndex = 23
        Me.TextSelectBox1.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox1, "Seleccionar.")
        Me.TextSelectBox1.UseVisualStyleBackColor = True
        '
        'TextColorBox1
        '
        Me.TextColorBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox1.FlatAppearance.BorderSize = 0
        Me.TextColorBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox1.Image = My.Resources.Resources.palette
        Me.TextColorBox1.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox1.Name = "TextColorBox1"
        Me.TextColorBox1.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox1.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.TextColorBox1, "Color de la Letra del Texto.")
        Me.TextColorBox1.UseVisualStyleBackColor = True
        '
        'TextTimingox1
        '
        Me.TextTimingox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox1.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox1.MaxLength = 4
        Me.TextTimingox1.Name = "TextTimingox1"
        Me.TextTimingox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTimingox1.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox1.TabIndex = 89
        Me.TextTimingox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox1, "Sequencia del tiempo.")
        '
        'TextSizeBox1
        '
        Me.TextSizeBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox1.FlatAppearance.BorderSize = 0
        Me.TextSizeBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox1.Image = My.Resources.Resources.font
        Me.TextSizeBox1.Location = New System.Drawing.Point(83, 23)
        Me.TextSizeBox1.Name = "TextSizeBox1"
        Me.TextSizeBox1.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox1.TabIndex = 77
        Me.ToolTip2.SetToolTip(Me.TextSizeBox1, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox1.UseVisualStyleBackColor = True
        '
        'TextBackColor1
        '
        Me.TextBackColor1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor1.FlatAppearance.BorderSize = 0
        Me.TextBackColor1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor1.Image = My.Resources.Resources.palette
        Me.TextBackColor1.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor1.Name = "TextBackColor1"
        Me.TextBackColor1.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor1.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor1, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor1.UseVisualStyleBackColor = True
        '
        'Label1100
        '
        Me.Label1100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1100.AutoSize = True
        Me.Label1100.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1100.Location = New System.Drawing.Point(166, 16)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(55, 13)
        Me.Label1100.TabIndex = 1652
        Me.Label1100.Text = "Font Color"
        '
        'TextSubtrBox1
        '
        Me.TextSubtrBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox1.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox1.Image = My.Resources.Resources.minus
        Me.TextSubtrBox1.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox1.Name = "TextSubtrBox1"
        Me.TextSubtrBox1.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox1.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox1, "Remover Texto.")
        Me.TextSubtrBox1.UseVisualStyleBackColor = True
        '
        'TextAddBox1
        '
        Me.TextAddBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox1.FlatAppearance.BorderSize = 0
        Me.TextAddBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox1.Image = My.Resources.Resources.add
        Me.TextAddBox1.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox1.Name = "TextAddBox1"
        Me.TextAddBox1.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox1.TabIndex = 47
        Me.ToolTip2.SetToolTip(Me.TextAddBox1, resources.GetString("TextAddBox1.ToolTip"))
        Me.TextAddBox1.UseVisualStyleBackColor = True
        '
        'TextListBox1
        '
        Me.TextListBox1.AllowDrop = True
        Me.TextListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox1.FormattingEnabled = True
        Me.TextListBox1.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox1.Name = "TextListBox1"
        Me.TextListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox1.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox1.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.TextListBox1, resources.GetString("TextListBox1.ToolTip"))
        '
        'TextQtyBox1
        '
        Me.TextQtyBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox1.AutoSize = True
        Me.TextQtyBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox1.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox1.Name = "TextQtyBox1"
        Me.TextQtyBox1.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox1.TabIndex = 102
        Me.TextQtyBox1.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox1, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de " & _
                "Textos Añadidos.")
        '
        'TextInputBox1
        '
        Me.TextInputBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox1.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox1.Name = "TextInputBox1"
        Me.TextInputBox1.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox1.TabIndex = 1598
        Me.ToolTip2.SetToolTip(Me.TextInputBox1, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cliquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El texto se visualizará en el Cuadro de Texto 1.")
        '
        'TextSaveBox1
        '
        Me.TextSaveBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox1.FlatAppearance.BorderSize = 0
        Me.TextSaveBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox1.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox1.Location = New System.Drawing.Point(619, 24)
        Me.TextSaveBox1.Name = "TextSaveBox1"
        Me.TextSaveBox1.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox1.TabIndex = 31
        Me.ToolTip2.SetToolTip(Me.TextSaveBox1, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia.")
        Me.TextSaveBox1.UseVisualStyleBackColor = True
        '
        'Label1102
        '
        Me.Label1102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1102.AutoSize = True
        Me.Label1102.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1102.ForeColor = System.Drawing.Color.White
        Me.Label1102.Location = New System.Drawing.Point(38, 35)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(38, 13)
        Me.Label1102.TabIndex = 1610
        Me.Label1102.Text = "Timing"
        '
        'Label1103
        '
        Me.Label1103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1103.AutoSize = True
        Me.Label1103.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1103.Location = New System.Drawing.Point(525, 25)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(25, 13)
        Me.Label1103.TabIndex = 97
        Me.Label1103.Text = "Add"
        '
        'Label1104
        '
        Me.Label1104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1104.AutoSize = True
        Me.Label1104.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1104.Location = New System.Drawing.Point(572, 25)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(45, 13)
        Me.Label1104.TabIndex = 1596
        Me.Label1104.Text = "Remove"
        '
        'Label1105
        '
        Me.Label1105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1105.AutoSize = True
        Me.Label1105.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1105.Location = New System.Drawing.Point(97, 25)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(48, 13)
        Me.Label1105.TabIndex = 86
        Me.Label1105.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1106
        '
        Me.Label1106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1106.AutoSize = True
        Me.Label1106.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1106.Location = New System.Drawing.Point(636, 25)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(50, 13)
        Me.Label1106.TabIndex = 67
        Me.Label1106.Text = "Save Text"
        '
        'Label1108
        '
        Me.Label1108.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1108.AutoSize = True
        Me.Label1108.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1108.Location = New System.Drawing.Point(166, 35)
        Me.Label1108.Name = "Label1108"
        Me.Label1108.Size = New System.Drawing.Size(56, 13)
        Me.Label1108.TabIndex = 1653
        Me.Label1108.Text = "Back Color"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.LoadSelecFiles2)
        Me.GroupBox33.Controls.Add(Me.Label1074)
        Me.GroupBox33.Controls.Add(Me.Label1080)
        Me.GroupBox33.Controls.Add(Me.saveTxtList2)
        Me.GroupBox33.Controls.Add(Me.Label916)
        Me.GroupBox33.Controls.Add(Me.Label1091)
        Me.GroupBox33.Controls.Add(Me.TextColorBox2)
        Me.GroupBox33.Controls.Add(Me.TextBackColor2)
        Me.GroupBox33.Controls.Add(Me.TextSelectBox2)
        Me.GroupBox33.Controls.Add(Me.Label1093)
        Me.GroupBox33.Controls.Add(Me.TextSubtrBox2)
        Me.GroupBox33.Controls.Add(Me.Label1094)
        Me.GroupBox33.Controls.Add(Me.Label1095)
        Me.GroupBox33.Controls.Add(Me.Label1096)
        Me.GroupBox33.Controls.Add(Me.TextSizeBox2)
        Me.GroupBox33.Controls.Add(Me.TextTimingox2)
        Me.GroupBox33.Controls.Add(Me.TextSaveBox2)
        Me.GroupBox33.Controls.Add(Me.Label1097)
        Me.GroupBox33.Controls.Add(Me.Label1099)
        Me.GroupBox33.Controls.Add(Me.TextQtyBox2)
        Me.GroupBox33.Controls.Add(Me.TextListBox2)
        Me.GroupBox33.Controls.Add(Me.TextAddBox2)
        Me.GroupBox33.Controls.Add(Me.TextInputBox2)
        Me.GroupBox33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox33.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.White
        Me.GroupBox33.Location = New System.Drawing.Point(4, 90)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox33.TabIndex = 1682
        Me.GroupBox33.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox33, "Text options  for Text Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de Textos para el Cuadro de Texto 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles2
        '
        Me.LoadSelecFiles2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles2.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles2.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles2.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles2.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles2.Name = "LoadSelecFiles2"
        Me.LoadSelecFiles2.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles2.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles2, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles2.UseVisualStyleBackColor = False
        '
        'Label1074
        '
        Me.Label1074.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1074.AutoSize = True
        Me.Label1074.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1074.Location = New System.Drawing.Point(704, 25)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(49, 13)
        Me.Label1074.TabIndex = 1930
        Me.Label1074.Text = "Load List"
        '
        'Label1080
        '
        Me.Label1080.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1080.AutoSize = True
        Me.Label1080.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1080.Location = New System.Drawing.Point(772, 25)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(48, 13)
        Me.Label1080.TabIndex = 1929
        Me.Label1080.Text = "Save List"
        '
        'saveTxtList2
        '
        Me.saveTxtList2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList2.FlatAppearance.BorderSize = 0
        Me.saveTxtList2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList2.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList2.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList2.Name = "saveTxtList2"
        Me.saveTxtList2.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList2.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList2, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList2.UseVisualStyleBackColor = True
        '
        'Label916
        '
        Me.Label916.AutoSize = True
        Me.Label916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label916.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label916.ForeColor = System.Drawing.Color.White
        Me.Label916.Location = New System.Drawing.Point(823, 23)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(15, 15)
        Me.Label916.TabIndex = 1670
        Me.Label916.Text = "2"
        '
        'Label1091
        '
        Me.Label1091.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1091.AutoSize = True
        Me.Label1091.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1091.Location = New System.Drawing.Point(166, 16)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(55, 13)
        Me.Label1091.TabIndex = 1652
        Me.Label1091.Text = "Font Color"
        '
        'TextColorBox2
        '
        Me.TextColorBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox2.FlatAppearance.BorderSize = 0
        Me.TextColorBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox2.Image = My.Resources.Resources.palette
        Me.TextColorBox2.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox2.Name = "TextColorBox2"
        Me.TextColorBox2.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox2.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.TextColorBox2, "Color de la Letra del Texto.")
        Me.TextColorBox2.UseVisualStyleBackColor = True
        '
        'TextBackColor2
        '
        Me.TextBackColor2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor2.FlatAppearance.BorderSize = 0
        Me.TextBackColor2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor2.Image = My.Resources.Resources.palette
        Me.TextBackColor2.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor2.Name = "TextBackColor2"
        Me.TextBackColor2.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor2.TabIndex = 1622
        Me.ToolTip2.SetToolTip(Me.TextBackColor2, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor2.UseVisualStyleBackColor = True
        '
        'TextSelectBox2
        '
        Me.TextSelectBox2.AutoSize = True
        Me.TextSelectBox2.Enabled = False
        Me.TextSelectBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox2.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox2.Name = "TextSelectBox2"
        Me.TextSelectBox2.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox2.TabIndex = 24
        Me.TextSelectBox2.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox2, "Seleccionar.")
        Me.TextSelectBox2.UseVisualStyleBackColor = True
        '
        'Label1093
        '
        Me.Label1093.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1093.AutoSize = True
        Me.Label1093.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1093.ForeColor = System.Drawing.Color.White
        Me.Label1093.Location = New System.Drawing.Point(38, 35)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(38, 13)
        Me.Label1093.TabIndex = 1610
        Me.Label1093.Text = "Timing"
        '
        'TextSubtrBox2
        '
        Me.TextSubtrBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox2.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox2.Image = My.Resources.Resources.minus
        Me.TextSubtrBox2.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox2.Name = "TextSubtrBox2"
        Me.TextSubtrBox2.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox2.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox2, "Remover Texto.")
        Me.TextSubtrBox2.UseVisualStyleBackColor = True
        '
        'Label1094
        '
        Me.Label1094.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1094.AutoSize = True
        Me.Label1094.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1094.Location = New System.Drawing.Point(525, 25)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(25, 13)
        Me.Label1094.TabIndex = 97
        Me.Label1094.Text = "Add"
        '
        'Label1095
        '
        Me.Label1095.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1095.AutoSize = True
        Me.Label1095.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1095.Location = New System.Drawing.Point(571, 25)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(45, 13)
        Me.Label1095.TabIndex = 1596
        Me.Label1095.Text = "Remove"
        '
        'Label1096
        '
        Me.Label1096.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1096.AutoSize = True
        Me.Label1096.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1096.Location = New System.Drawing.Point(97, 25)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(48, 13)
        Me.Label1096.TabIndex = 86
        Me.Label1096.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextSizeBox2
        '
        Me.TextSizeBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSizeBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSizeBox2.FlatAppearance.BorderSize = 0
        Me.TextSizeBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSizeBox2.Image = My.Resources.Resources.font
        Me.TextSizeBox2.Location = New System.Drawing.Point(83, 23)
        Me.TextSizeBox2.Name = "TextSizeBox2"
        Me.TextSizeBox2.Size = New System.Drawing.Size(15, 15)
        Me.TextSizeBox2.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.TextSizeBox2, "Change Selections List Font Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSizeBox2.UseVisualStyleBackColor = True
        '
        'TextTimingox2
        '
        Me.TextTimingox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextTimingox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTimingox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimingox2.Location = New System.Drawing.Point(5, 31)
        Me.TextTimingox2.MaxLength = 4
        Me.TextTimingox2.Name = "TextTimingox2"
        Me.TextTimingox2.Size = New System.Drawing.Size(32, 20)
        Me.TextTimingox2.TabIndex = 90
        Me.TextTimingox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TextTimingox2, "Sequencia del tiempo.")
        '
        'TextSaveBox2
        '
        Me.TextSaveBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox2.FlatAppearance.BorderSize = 0
        Me.TextSaveBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox2.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox2.Location = New System.Drawing.Point(619, 24)
        Me.TextSaveBox2.Name = "TextSaveBox2"
        Me.TextSaveBox2.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox2.TabIndex = 32
        Me.ToolTip2.SetToolTip(Me.TextSaveBox2, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox2.UseVisualStyleBackColor = True
        '
        'Label1097
        '
        Me.Label1097.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1097.AutoSize = True
        Me.Label1097.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1097.Location = New System.Drawing.Point(637, 25)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(50, 13)
        Me.Label1097.TabIndex = 67
        Me.Label1097.Text = "Save Text"
        '
        'Label1099
        '
        Me.Label1099.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1099.AutoSize = True
        Me.Label1099.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1099.Location = New System.Drawing.Point(166, 35)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(56, 13)
        Me.Label1099.TabIndex = 1653
        Me.Label1099.Text = "Back Color"
        '
        'TextQtyBox2
        '
        Me.TextQtyBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextQtyBox2.AutoSize = True
        Me.TextQtyBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQtyBox2.Location = New System.Drawing.Point(448, 25)
        Me.TextQtyBox2.Name = "TextQtyBox2"
        Me.TextQtyBox2.Size = New System.Drawing.Size(13, 13)
        Me.TextQtyBox2.TabIndex = 103
        Me.TextQtyBox2.Text = "0"
        Me.ToolTip2.SetToolTip(Me.TextQtyBox2, "Quantity of Texts Added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de " & _
                "Textos Añadidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextListBox2
        '
        Me.TextListBox2.AllowDrop = True
        Me.TextListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextListBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListBox2.FormattingEnabled = True
        Me.TextListBox2.Location = New System.Drawing.Point(225, 17)
        Me.TextListBox2.Name = "TextListBox2"
        Me.TextListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextListBox2.Size = New System.Drawing.Size(114, 28)
        Me.TextListBox2.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.TextListBox2, resources.GetString("TextListBox2.ToolTip"))
        '
        'TextAddBox2
        '
        Me.TextAddBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox2.FlatAppearance.BorderSize = 0
        Me.TextAddBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox2.Image = My.Resources.Resources.add
        Me.TextAddBox2.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox2.Name = "TextAddBox2"
        Me.TextAddBox2.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox2.TabIndex = 48
        Me.ToolTip2.SetToolTip(Me.TextAddBox2, resources.GetString("TextAddBox2.ToolTip"))
        Me.TextAddBox2.UseVisualStyleBackColor = True
        '
        'TextInputBox2
        '
        Me.TextInputBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextInputBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextInputBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInputBox2.Location = New System.Drawing.Point(342, 17)
        Me.TextInputBox2.Name = "TextInputBox2"
        Me.TextInputBox2.Size = New System.Drawing.Size(104, 28)
        Me.TextInputBox2.TabIndex = 1599
        Me.ToolTip2.SetToolTip(Me.TextInputBox2, "Enter Text Here and Click on Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text will be viewed on Text Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Texto Aquí y Cliquear en Añadir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El texto se visualizará en el Cuadro de Texto 2." & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.LoadSelecFiles3)
        Me.GroupBox32.Controls.Add(Me.Label1083)
        Me.GroupBox32.Controls.Add(Me.Label1089)
        Me.GroupBox32.Controls.Add(Me.saveTxtList3)
        Me.GroupBox32.Controls.Add(Me.Label917)
        Me.GroupBox32.Controls.Add(Me.Label1082)
        Me.GroupBox32.Controls.Add(Me.TextBackColor3)
        Me.GroupBox32.Controls.Add(Me.Label1084)
        Me.GroupBox32.Controls.Add(Me.TextColorBox3)
        Me.GroupBox32.Controls.Add(Me.Label1085)
        Me.GroupBox32.Controls.Add(Me.Label1086)
        Me.GroupBox32.Controls.Add(Me.Label1087)
        Me.GroupBox32.Controls.Add(Me.TextSubtrBox3)
        Me.GroupBox32.Controls.Add(Me.TextSelectBox3)
        Me.GroupBox32.Controls.Add(Me.Label1088)
        Me.GroupBox32.Controls.Add(Me.Label1090)
        Me.GroupBox32.Controls.Add(Me.TextSaveBox3)
        Me.GroupBox32.Controls.Add(Me.TextAddBox3)
        Me.GroupBox32.Controls.Add(Me.TextSizeBox3)
        Me.GroupBox32.Controls.Add(Me.TextQtyBox3)
        Me.GroupBox32.Controls.Add(Me.TextInputBox3)
        Me.GroupBox32.Controls.Add(Me.TextTimingox3)
        Me.GroupBox32.Controls.Add(Me.TextListBox3)
        Me.GroupBox32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.White
        Me.GroupBox32.Location = New System.Drawing.Point(4, 145)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(845, 56)
        Me.GroupBox32.TabIndex = 1681
        Me.GroupBox32.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox32, "Text options  for Text Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de Textos para el Cuadro de Texto 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles3
        '
        Me.LoadSelecFiles3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles3.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles3.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles3.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles3.Location = New System.Drawing.Point(689, 25)
        Me.LoadSelecFiles3.Name = "LoadSelecFiles3"
        Me.LoadSelecFiles3.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles3.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles3, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles3.UseVisualStyleBackColor = False
        '
        'Label1083
        '
        Me.Label1083.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1083.AutoSize = True
        Me.Label1083.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1083.Location = New System.Drawing.Point(704, 25)
        Me.Label1083.Name = "Label1083"
        Me.Label1083.Size = New System.Drawing.Size(49, 13)
        Me.Label1083.TabIndex = 1930
        Me.Label1083.Text = "Load List"
        '
        'Label1089
        '
        Me.Label1089.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1089.AutoSize = True
        Me.Label1089.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1089.Location = New System.Drawing.Point(772, 25)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(48, 13)
        Me.Label1089.TabIndex = 1929
        Me.Label1089.Text = "Save List"
        '
        'saveTxtList3
        '
        Me.saveTxtList3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList3.FlatAppearance.BorderSize = 0
        Me.saveTxtList3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList3.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList3.Location = New System.Drawing.Point(755, 24)
        Me.saveTxtList3.Name = "saveTxtList3"
        Me.saveTxtList3.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList3.TabIndex = 1928
        Me.ToolTip2.SetToolTip(Me.saveTxtList3, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList3.UseVisualStyleBackColor = True
        '
        'Label917
        '
        Me.Label917.AutoSize = True
        Me.Label917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label917.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label917.ForeColor = System.Drawing.Color.White
        Me.Label917.Location = New System.Drawing.Point(823, 23)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(15, 15)
        Me.Label917.TabIndex = 1671
        Me.Label917.Text = "3"
        '
        'Label1082
        '
        Me.Label1082.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1082.AutoSize = True
        Me.Label1082.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1082.Location = New System.Drawing.Point(166, 16)
        Me.Label1082.Name = "Label1082"
        Me.Label1082.Size = New System.Drawing.Size(55, 13)
        Me.Label1082.TabIndex = 1652
        Me.Label1082.Text = "Font Color"
        '
        'TextBackColor3
        '
        Me.TextBackColor3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBackColor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBackColor3.FlatAppearance.BorderSize = 0
        Me.TextBackColor3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBackColor3.Image = My.Resources.Resources.palette
        Me.TextBackColor3.Location = New System.Drawing.Point(147, 31)
        Me.TextBackColor3.Name = "TextBackColor3"
        Me.TextBackColor3.Size = New System.Drawing.Size(18, 18)
        Me.TextBackColor3.TabIndex = 1621
        Me.ToolTip2.SetToolTip(Me.TextBackColor3, "Color del Trasfondo la Letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.TextBackColor3.UseVisualStyleBackColor = True
        '
        'Label1084
        '
        Me.Label1084.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1084.AutoSize = True
        Me.Label1084.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1084.ForeColor = System.Drawing.Color.White
        Me.Label1084.Location = New System.Drawing.Point(38, 35)
        Me.Label1084.Name = "Label1084"
        Me.Label1084.Size = New System.Drawing.Size(38, 13)
        Me.Label1084.TabIndex = 1610
        Me.Label1084.Text = "Timing"
        '
        'TextColorBox3
        '
        Me.TextColorBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextColorBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextColorBox3.FlatAppearance.BorderSize = 0
        Me.TextColorBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextColorBox3.Image = My.Resources.Resources.palette
        Me.TextColorBox3.Location = New System.Drawing.Point(147, 12)
        Me.TextColorBox3.Name = "TextColorBox3"
        Me.TextColorBox3.Size = New System.Drawing.Size(18, 18)
        Me.TextColorBox3.TabIndex = 79
        Me.ToolTip2.SetToolTip(Me.TextColorBox3, "Color de la Letra del Texto.")
        Me.TextColorBox3.UseVisualStyleBackColor = True
        '
        'Label1085
        '
        Me.Label1085.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1085.AutoSize = True
        Me.Label1085.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1085.Location = New System.Drawing.Point(525, 25)
        Me.Label1085.Name = "Label1085"
        Me.Label1085.Size = New System.Drawing.Size(25, 13)
        Me.Label1085.TabIndex = 97
        Me.Label1085.Text = "Add"
        '
        'Label1086
        '
        Me.Label1086.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1086.AutoSize = True
        Me.Label1086.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1086.Location = New System.Drawing.Point(571, 25)
        Me.Label1086.Name = "Label1086"
        Me.Label1086.Size = New System.Drawing.Size(45, 13)
        Me.Label1086.TabIndex = 1596
        Me.Label1086.Text = "Remove"
        '
        'Label1087
        '
        Me.Label1087.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1087.AutoSize = True
        Me.Label1087.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1087.Location = New System.Drawing.Point(97, 25)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(48, 13)
        Me.Label1087.TabIndex = 86
        Me.Label1087.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextSubtrBox3
        '
        Me.TextSubtrBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSubtrBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSubtrBox3.FlatAppearance.BorderSize = 0
        Me.TextSubtrBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSubtrBox3.Image = My.Resources.Resources.minus
        Me.TextSubtrBox3.Location = New System.Drawing.Point(552, 21)
        Me.TextSubtrBox3.Name = "TextSubtrBox3"
        Me.TextSubtrBox3.Size = New System.Drawing.Size(18, 18)
        Me.TextSubtrBox3.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.TextSubtrBox3, "Remover Texto.")
        Me.TextSubtrBox3.UseVisualStyleBackColor = True
        '
        'TextSelectBox3
        '
        Me.TextSelectBox3.AutoSize = True
        Me.TextSelectBox3.Enabled = False
        Me.TextSelectBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSelectBox3.Location = New System.Drawing.Point(6, 12)
        Me.TextSelectBox3.Name = "TextSelectBox3"
        Me.TextSelectBox3.Size = New System.Drawing.Size(52, 17)
        Me.TextSelectBox3.TabIndex = 25
        Me.TextSelectBox3.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.TextSelectBox3, "Seleccionar.")
        Me.TextSelectBox3.UseVisualStyleBackColor = True
        '
        'Label1088
        '
        Me.Label1088.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1088.AutoSize = True
        Me.Label1088.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1088.Location = New System.Drawing.Point(637, 25)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(50, 13)
        Me.Label1088.TabIndex = 67
        Me.Label1088.Text = "Save Text"
        '
        'Label1090
        '
        Me.Label1090.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1090.AutoSize = True
        Me.Label1090.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1090.Location = New System.Drawing.Point(166, 35)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(56, 13)
        Me.Label1090.TabIndex = 1653
        Me.Label1090.Text = "Back Color"
        '
        'TextSaveBox3
        '
        Me.TextSaveBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextSaveBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextSaveBox3.FlatAppearance.BorderSize = 0
        Me.TextSaveBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextSaveBox3.Image = My.Resources.Resources.drive_disk
        Me.TextSaveBox3.Location = New System.Drawing.Point(619, 23)
        Me.TextSaveBox3.Name = "TextSaveBox3"
        Me.TextSaveBox3.Size = New System.Drawing.Size(15, 15)
        Me.TextSaveBox3.TabIndex = 33
        Me.ToolTip2.SetToolTip(Me.TextSaveBox3, "Save a Favorite Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Texto de Preferencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextSaveBox3.UseVisualStyleBackColor = True
        '
        'TextAddBox3
        '
        Me.TextAddBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextAddBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextAddBox3.FlatAppearance.BorderSize = 0
        Me.TextAddBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextAddBox3.Image = My.Resources.Resources.add
        Me.TextAddBox3.Location = New System.Drawing.Point(505, 21)
        Me.TextAddBox3.Name = "TextAddBox3"
        Me.TextAddBox3.Size = New System.Drawing.Size(18, 18)
        Me.TextAddBox3.TabIndex = 49
    End Sub
End Class
