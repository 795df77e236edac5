Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'PicListSaved11
        '
        Me.PicListSaved11.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved11.TabIndex = 71
        Me.ToolTip2.SetToolTip(Me.PicListSaved11, "Picture Saved For Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved10
        '
        Me.PicListSaved10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved10.Location = New System.Drawing.Point(120, 16)
        Me.PicListSaved10.Name = "PicListSaved10"
        Me.PicListSaved10.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved10.TabIndex = 70
        Me.ToolTip2.SetToolTip(Me.PicListSaved10, "Picture Saved For Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved9
        '
        Me.PicListSaved9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved9.Location = New System.Drawing.Point(23, 16)
        Me.PicListSaved9.Name = "PicListSaved9"
        Me.PicListSaved9.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved9.TabIndex = 69
        Me.ToolTip2.SetToolTip(Me.PicListSaved9, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabPage67
        '
        Me.TabPage67.BackColor = System.Drawing.Color.Black
        Me.TabPage67.Controls.Add(Me.ExtpClose6)
        Me.TabPage67.Controls.Add(Me.Label1242)
        Me.TabPage67.Controls.Add(Me.TimesMovedb8)
        Me.TabPage67.Controls.Add(Me.Label1246)
        Me.TabPage67.Controls.Add(Me.TimesMovedb7)
        Me.TabPage67.Controls.Add(Me.Label1250)
        Me.TabPage67.Controls.Add(Me.TimesMovedb6)
        Me.TabPage67.Controls.Add(Me.Label1254)
        Me.TabPage67.Controls.Add(Me.TimesMovedb5)
        Me.TabPage67.Controls.Add(Me.Label1256)
        Me.TabPage67.Controls.Add(Me.TimesMovedb4)
        Me.TabPage67.Controls.Add(Me.Label1258)
        Me.TabPage67.Controls.Add(Me.TimesMovedb3)
        Me.TabPage67.Controls.Add(Me.Label1260)
        Me.TabPage67.Controls.Add(Me.TimesMovedb2)
        Me.TabPage67.Controls.Add(Me.Label1262)
        Me.TabPage67.Controls.Add(Me.TimesMovedb1)
        Me.TabPage67.Location = New System.Drawing.Point(4, 22)
        Me.TabPage67.Name = "TabPage67"
        Me.TabPage67.Size = New System.Drawing.Size(836, 51)
        Me.TabPage67.TabIndex = 5
        Me.TabPage67.Text = "Picture Statistics"
        Me.ToolTip1.SetToolTip(Me.TabPage67, "Estadísticas de las fotografías.")
        '
        'ExtpClose6
        '
        Me.ExtpClose6.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose6.Image = My.Resources.Resources.power_off
        Me.ExtpClose6.Location = New System.Drawing.Point(813, 17)
        Me.ExtpClose6.Name = "ExtpClose6"
        Me.ExtpClose6.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose6.TabIndex = 1683
        Me.ExtpClose6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ExtpClose6, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'Label1242
        '
        Me.Label1242.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1242.AutoSize = True
        Me.Label1242.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1242.ForeColor = System.Drawing.Color.White
        Me.Label1242.Location = New System.Drawing.Point(639, 28)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(48, 13)
        Me.Label1242.TabIndex = 1682
        Me.Label1242.Text = "Frame 8:"
        '
        'TimesMovedb8
        '
        Me.TimesMovedb8.AutoSize = True
        Me.TimesMovedb8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb8.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb8.Location = New System.Drawing.Point(693, 29)
        Me.TimesMovedb8.Name = "TimesMovedb8"
        Me.TimesMovedb8.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb8.TabIndex = 1681
        Me.TimesMovedb8.Text = "0"
        Me.TimesMovedb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb8, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1246
        '
        Me.Label1246.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1246.AutoSize = True
        Me.Label1246.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1246.ForeColor = System.Drawing.Color.White
        Me.Label1246.Location = New System.Drawing.Point(639, 11)
        Me.Label1246.Name = "Label1246"
        Me.Label1246.Size = New System.Drawing.Size(48, 13)
        Me.Label1246.TabIndex = 1680
        Me.Label1246.Text = "Frame 7:"
        '
        'TimesMovedb7
        '
        Me.TimesMovedb7.AutoSize = True
        Me.TimesMovedb7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb7.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb7.Location = New System.Drawing.Point(693, 12)
        Me.TimesMovedb7.Name = "TimesMovedb7"
        Me.TimesMovedb7.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb7.TabIndex = 1679
        Me.TimesMovedb7.Text = "0"
        Me.TimesMovedb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb7, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1250
        '
        Me.Label1250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1250.AutoSize = True
        Me.Label1250.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1250.ForeColor = System.Drawing.Color.White
        Me.Label1250.Location = New System.Drawing.Point(440, 28)
        Me.Label1250.Name = "Label1250"
        Me.Label1250.Size = New System.Drawing.Size(48, 13)
        Me.Label1250.TabIndex = 1678
        Me.Label1250.Text = "Frame 6:"
        '
        'TimesMovedb6
        '
        Me.TimesMovedb6.AutoSize = True
        Me.TimesMovedb6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb6.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb6.Location = New System.Drawing.Point(494, 29)
        Me.TimesMovedb6.Name = "TimesMovedb6"
        Me.TimesMovedb6.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb6.TabIndex = 1677
        Me.TimesMovedb6.Text = "0"
        Me.TimesMovedb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb6, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1254
        '
        Me.Label1254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1254.AutoSize = True
        Me.Label1254.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1254.ForeColor = System.Drawing.Color.White
        Me.Label1254.Location = New System.Drawing.Point(440, 10)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(48, 13)
        Me.Label1254.TabIndex = 1676
        Me.Label1254.Text = "Frame 5:"
        '
        'TimesMovedb5
        '
        Me.TimesMovedb5.AutoSize = True
        Me.TimesMovedb5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb5.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb5.Location = New System.Drawing.Point(494, 11)
        Me.TimesMovedb5.Name = "TimesMovedb5"
        Me.TimesMovedb5.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb5.TabIndex = 1675
        Me.TimesMovedb5.Text = "0"
        Me.TimesMovedb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb5, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1256
        '
        Me.Label1256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1256.AutoSize = True
        Me.Label1256.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1256.ForeColor = System.Drawing.Color.White
        Me.Label1256.Location = New System.Drawing.Point(237, 28)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(48, 13)
        Me.Label1256.TabIndex = 1674
        Me.Label1256.Text = "Frame 4:"
        '
        'TimesMovedb4
        '
        Me.TimesMovedb4.AutoSize = True
        Me.TimesMovedb4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb4.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb4.Location = New System.Drawing.Point(291, 29)
        Me.TimesMovedb4.Name = "TimesMovedb4"
        Me.TimesMovedb4.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb4.TabIndex = 1673
        Me.TimesMovedb4.Text = "0"
        Me.TimesMovedb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb4, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1258
        '
        Me.Label1258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1258.ForeColor = System.Drawing.Color.White
        Me.Label1258.Location = New System.Drawing.Point(237, 11)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(48, 13)
        Me.Label1258.TabIndex = 1672
        Me.Label1258.Text = "Frame 3:"
        '
        'TimesMovedb3
        '
        Me.TimesMovedb3.AutoSize = True
        Me.TimesMovedb3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb3.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb3.Location = New System.Drawing.Point(291, 12)
        Me.TimesMovedb3.Name = "TimesMovedb3"
        Me.TimesMovedb3.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb3.TabIndex = 1671
        Me.TimesMovedb3.Text = "0"
        Me.TimesMovedb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb3, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1260
        '
        Me.Label1260.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1260.AutoSize = True
        Me.Label1260.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1260.ForeColor = System.Drawing.Color.White
        Me.Label1260.Location = New System.Drawing.Point(35, 28)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(48, 13)
        Me.Label1260.TabIndex = 1670
        Me.Label1260.Text = "Frame 2:"
        '
        'TimesMovedb2
        '
        Me.TimesMovedb2.AutoSize = True
        Me.TimesMovedb2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb2.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb2.Location = New System.Drawing.Point(89, 29)
        Me.TimesMovedb2.Name = "TimesMovedb2"
        Me.TimesMovedb2.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb2.TabIndex = 1669
        Me.TimesMovedb2.Text = "0"
        Me.TimesMovedb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb2, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1262
        '
        Me.Label1262.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1262.AutoSize = True
        Me.Label1262.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1262.ForeColor = System.Drawing.Color.White
        Me.Label1262.Location = New System.Drawing.Point(35, 10)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(48, 13)
        Me.Label1262.TabIndex = 1668
        Me.Label1262.Text = "Frame 1:"
        '
        'TimesMovedb1
        '
        Me.TimesMovedb1.AutoSize = True
        Me.TimesMovedb1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb1.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb1.Location = New System.Drawing.Point(89, 11)
        Me.TimesMovedb1.Name = "TimesMovedb1"
        Me.TimesMovedb1.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb1.TabIndex = 1667
        Me.TimesMovedb1.Text = "0"
        Me.TimesMovedb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb1, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'TabPage40
        '
        Me.TabPage40.BackColor = System.Drawing.Color.Black
        Me.TabPage40.Controls.Add(Me.Label1053)
        Me.TabPage40.Controls.Add(Me.Button14)
        Me.TabPage40.Controls.Add(Me.GroupBox26)
        Me.TabPage40.Controls.Add(Me.GroupBox25)
        Me.TabPage40.Controls.Add(Me.GroupBox24)
        Me.TabPage40.Controls.Add(Me.GroupBox23)
        Me.TabPage40.Controls.Add(Me.GroupBox22)
        Me.TabPage40.Controls.Add(Me.GroupBox21)
        Me.TabPage40.Controls.Add(Me.GroupBox20)
        Me.TabPage40.Controls.Add(Me.GroupBox19)
        Me.TabPage40.Controls.Add(Me.TabControl12)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(854, 571)
        Me.TabPage40.TabIndex = 5
        Me.TabPage40.Text = "Widgets Pictures Lists Options"
        '
        'Label1053
        '
        Me.Label1053.AutoSize = True
        Me.Label1053.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label1053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1053.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1053.ForeColor = System.Drawing.Color.White
        Me.Label1053.Location = New System.Drawing.Point(270, 11)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(300, 18)
        Me.Label1053.TabIndex = 1751
        Me.Label1053.Text = "WIDGETS PICTURES PLAYLIST CENTER"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(0, 19)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(868, 1)
        Me.Button14.TabIndex = 1750
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.WidgListBox1)
        Me.GroupBox26.Controls.Add(Me.PicWidgReduc1)
        Me.GroupBox26.Controls.Add(Me.PicWidgNormal1)
        Me.GroupBox26.Controls.Add(Me.WidgSelect1)
        Me.GroupBox26.Controls.Add(Me.WidgPicSubtr1)
        Me.GroupBox26.Controls.Add(Me.widgtme1)
        Me.GroupBox26.Controls.Add(Me.Widgfont1)
        Me.GroupBox26.Controls.Add(Me.WidgPicAdd1)
        Me.GroupBox26.Controls.Add(Me.WidgCount1)
        Me.GroupBox26.Controls.Add(Me.WidgPicSave1)
        Me.GroupBox26.Controls.Add(Me.Label1055)
        Me.GroupBox26.Controls.Add(Me.Label1056)
        Me.GroupBox26.Controls.Add(Me.Label1057)
        Me.GroupBox26.Controls.Add(Me.Label1059)
        Me.GroupBox26.Controls.Add(Me.Label1058)
        Me.GroupBox26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox26.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.White
        Me.GroupBox26.Location = New System.Drawing.Point(4, 35)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox26.TabIndex = 1675
        Me.GroupBox26.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox26, "Widget options  for Widget Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro de la Applicación 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox1
        '
        Me.WidgListBox1.AllowDrop = True
        Me.WidgListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WidgListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox1.FormattingEnabled = True
        Me.WidgListBox1.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox1.Name = "WidgListBox1"
        Me.WidgListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox1.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox1.Sorted = True
        Me.WidgListBox1.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.WidgListBox1, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Fotograf" & Global.Microsoft.VisualBasic.ChrW(237) & "as de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en el Cuadro de Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicWidgReduc1
        '
        Me.PicWidgReduc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc1.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc1.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc1.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc1.Name = "PicWidgReduc1"
        Me.PicWidgReduc1.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc1.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc1, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgReduc1.UseVisualStyleBackColor = True
        '
        'PicWidgNormal1
        '
        Me.PicWidgNormal1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal1.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal1.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal1.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal1.Name = "PicWidgNormal1"
        Me.PicWidgNormal1.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal1.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal1, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgNormal1.UseVisualStyleBackColor = True
        Me.PicWidgNormal1.Visible = False
        '
        'WidgSelect1
        '
        Me.WidgSelect1.AutoSize = True
        Me.WidgSelect1.Enabled = False
        Me.WidgSelect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect1.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect1.Name = "WidgSelect1"
        Me.WidgSelect1.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect1.TabIndex = 23
        Me.WidgSelect1.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect1.UseVisualStyleBackColor = True
        '
        'WidgPicSubtr1
        '
        Me.WidgPicSubtr1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr1.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr1.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr1.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr1.Name = "WidgPicSubtr1"
        Me.WidgPicSubtr1.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr1.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr1, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n.")
        Me.WidgPicSubtr1.UseVisualStyleBackColor = True
        '
        'widgtme1
        '
        Me.widgtme1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme1.Location = New System.Drawing.Point(58, 18)
        Me.widgtme1.MaxLength = 4
        Me.widgtme1.Name = "widgtme1"
        Me.widgtme1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.widgtme1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme1.TabIndex = 89
        Me.widgtme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Widgfont1
        '
        Me.Widgfont1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont1.FlatAppearance.BorderSize = 0
        Me.Widgfont1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont1.Image = My.Resources.Resources.font
        Me.Widgfont1.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont1.Name = "Widgfont1"
        Me.Widgfont1.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont1.TabIndex = 77
        Me.ToolTip2.SetToolTip(Me.Widgfont1, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambi" & _
                "ar el Estilo y Tama" & Global.Microsoft.VisualBasic.ChrW(241) & "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones.")
        Me.Widgfont1.UseVisualStyleBackColor = True
        '
        'WidgPicAdd1
        '
        Me.WidgPicAdd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd1.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd1.Image = My.Resources.Resources.add
        Me.WidgPicAdd1.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd1.Name = "WidgPicAdd1"
        Me.WidgPicAdd1.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd1.TabIndex = 47
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd1, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on the External Screen Widget 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en la Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 1 de la Pantalla Externa.")
        Me.WidgPicAdd1.UseVisualStyleBackColor = True
        '
        'WidgCount1
        '
        Me.WidgCount1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount1.AutoSize = True
        Me.WidgCount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount1.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount1.Name = "WidgCount1"
        Me.WidgCount1.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount1.TabIndex = 102
        Me.WidgCount1.Text = "0"
        '
        'WidgPicSave1
        '
        Me.WidgPicSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave1.FlatAppearance.BorderSize = 0
        Me.WidgPicSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave1.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave1.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave1.Name = "WidgPicSave1"
        Me.WidgPicSave1.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave1.TabIndex = 31
        Me.ToolTip2.SetToolTip(Me.WidgPicSave1, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n.")
        Me.WidgPicSave1.UseVisualStyleBackColor = True
        '
        'Label1055
        '
        Me.Label1055.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1055.AutoSize = True
        Me.Label1055.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1055.ForeColor = System.Drawing.Color.White
        Me.Label1055.Location = New System.Drawing.Point(93, 22)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(38, 13)
        Me.Label1055.TabIndex = 1610
        Me.Label1055.Text = "Timing"
        '
        'Label1056
        '
        Me.Label1056.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1056.AutoSize = True
        Me.Label1056.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1056.Location = New System.Drawing.Point(482, 22)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(25, 13)
        Me.Label1056.TabIndex = 97
        Me.Label1056.Text = "Add"
        '
        'Label1057
        '
        Me.Label1057.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1057.AutoSize = True
        Me.Label1057.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1057.Location = New System.Drawing.Point(533, 22)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(45, 13)
        Me.Label1057.TabIndex = 1596
        Me.Label1057.Text = "Remove"
        '
        'Label1059
        '
        Me.Label1059.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1059.AutoSize = True
        Me.Label1059.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1059.Location = New System.Drawing.Point(598, 22)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(65, 13)
        Me.Label1059.TabIndex = 67
        Me.Label1059.Text = "Save Picture"
        '
        'Label1058
        '
        Me.Label1058.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1058.AutoSize = True
        Me.Label1058.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1058.Location = New System.Drawing.Point(158, 22)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(48, 13)
        Me.Label1058.TabIndex = 86
        Me.Label1058.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.WidgListBox2)
        Me.GroupBox25.Controls.Add(Me.PicWidgReduc2)
        Me.GroupBox25.Controls.Add(Me.PicWidgNormal2)
        Me.GroupBox25.Controls.Add(Me.WidgPicSubtr2)
        Me.GroupBox25.Controls.Add(Me.WidgSelect2)
        Me.GroupBox25.Controls.Add(Me.Label1048)
        Me.GroupBox25.Controls.Add(Me.Label1049)
        Me.GroupBox25.Controls.Add(Me.Label1050)
        Me.GroupBox25.Controls.Add(Me.WidgPicSave2)
        Me.GroupBox25.Controls.Add(Me.Widgfont2)
        Me.GroupBox25.Controls.Add(Me.widgtme2)
        Me.GroupBox25.Controls.Add(Me.Label1052)
        Me.GroupBox25.Controls.Add(Me.WidgCount2)
        Me.GroupBox25.Controls.Add(Me.WidgPicAdd2)
        Me.GroupBox25.Controls.Add(Me.Label1051)
        Me.GroupBox25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.White
        Me.GroupBox25.Location = New System.Drawing.Point(4, 90)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox25.TabIndex = 1674
        Me.GroupBox25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox25, "Widget options  for Widget Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro de la Applicación 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox2
        '
        Me.WidgListBox2.AllowDrop = True
        Me.WidgListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox2.FormattingEnabled = True
        Me.WidgListBox2.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox2.Name = "WidgListBox2"
        Me.WidgListBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox2.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox2.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.WidgListBox2, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Fotograf" & Global.Microsoft.VisualBasic.ChrW(237) & "as de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en el Cuadro de Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 2.")
        '
        'PicWidgReduc2
        '
        Me.PicWidgReduc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc2.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc2.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc2.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc2.Name = "PicWidgReduc2"
        Me.PicWidgReduc2.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc2.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc2, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgReduc2.UseVisualStyleBackColor = True
        '
        'PicWidgNormal2
        '
        Me.PicWidgNormal2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal2.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal2.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal2.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal2.Name = "PicWidgNormal2"
        Me.PicWidgNormal2.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal2.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal2, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgNormal2.UseVisualStyleBackColor = True
        Me.PicWidgNormal2.Visible = False
        '
        'WidgPicSubtr2
        '
        Me.WidgPicSubtr2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr2.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr2.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr2.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr2.Name = "WidgPicSubtr2"
        Me.WidgPicSubtr2.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr2.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr2, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr2.UseVisualStyleBackColor = True
        '
        'WidgSelect2
        '
        Me.WidgSelect2.AutoSize = True
        Me.WidgSelect2.Enabled = False
        Me.WidgSelect2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect2.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect2.Name = "WidgSelect2"
        Me.WidgSelect2.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect2.TabIndex = 24
        Me.WidgSelect2.Text = "Select"
        Me.WidgSelect2.UseVisualStyleBackColor = True
        '
        'Label1048
        '
        Me.Label1048.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1048.AutoSize = True
        Me.Label1048.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1048.ForeColor = System.Drawing.Color.White
        Me.Label1048.Location = New System.Drawing.Point(93, 22)
        Me.Label1048.Name = "Label1048"
        Me.Label1048.Size = New System.Drawing.Size(38, 13)
        Me.Label1048.TabIndex = 1610
        Me.Label1048.Text = "Timing"
        '
        'Label1049
        '
        Me.Label1049.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1049.AutoSize = True
        Me.Label1049.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1049.Location = New System.Drawing.Point(482, 22)
        Me.Label1049.Name = "Label1049"
        Me.Label1049.Size = New System.Drawing.Size(25, 13)
        Me.Label1049.TabIndex = 97
        Me.Label1049.Text = "Add"
        '
        'Label1050
        '
        Me.Label1050.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1050.AutoSize = True
        Me.Label1050.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1050.Location = New System.Drawing.Point(533, 22)
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(45, 13)
        Me.Label1050.TabIndex = 1596
        Me.Label1050.Text = "Remove"
        '
        'WidgPicSave2
        '
        Me.WidgPicSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave2.FlatAppearance.BorderSize = 0
        Me.WidgPicSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave2.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave2.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave2.Name = "WidgPicSave2"
        Me.WidgPicSave2.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave2.TabIndex = MOUSEEVENTF_MIDDLEDOWN
        Me.ToolTip2.SetToolTip(Me.WidgPicSave2, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n.")
        Me.WidgPicSave2.UseVisualStyleBackColor = True
        '
        'Widgfont2
        '
        Me.Widgfont2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont2.FlatAppearance.BorderSize = 0
        Me.Widgfont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont2.Image = My.Resources.Resources.font
        Me.Widgfont2.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont2.Name = "Widgfont2"
        Me.Widgfont2.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont2.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.Widgfont2, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambi" & _
                "ar el Estilo y Tama" & Global.Microsoft.VisualBasic.ChrW(241) & "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones.")
        Me.Widgfont2.UseVisualStyleBackColor = True
        '
        'widgtme2
        '
        Me.widgtme2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme2.Location = New System.Drawing.Point(58, 18)
        Me.widgtme2.MaxLength = 4
        Me.widgtme2.Name = "widgtme2"
        Me.widgtme2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme2.TabIndex = 90
        Me.widgtme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1052
        '
        Me.Label1052.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1052.AutoSize = True
        Me.Label1052.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1052.Location = New System.Drawing.Point(598, 22)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(65, 13)
        Me.Label1052.TabIndex = 67
        Me.Label1052.Text = "Save Picture"
        '
        'WidgCount2
        '
        Me.WidgCount2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount2.AutoSize = True
        Me.WidgCount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount2.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount2.Name = "WidgCount2"
        Me.WidgCount2.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount2.TabIndex = 103
        Me.WidgCount2.Text = "0"
        '
        'WidgPicAdd2
        '
        Me.WidgPicAdd2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd2.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd2.Image = My.Resources.Resources.add
        Me.WidgPicAdd2.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd2.Name = "WidgPicAdd2"
        Me.WidgPicAdd2.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd2.TabIndex = 48
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd2, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on the External Screen Widget 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en la Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 2 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd2.UseVisualStyleBackColor = True
        '
        'Label1051
        '
        Me.Label1051.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1051.AutoSize = True
        Me.Label1051.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1051.Location = New System.Drawing.Point(158, 22)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(48, 13)
        Me.Label1051.TabIndex = 86
        Me.Label1051.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.WidgListBox3)
        Me.GroupBox24.Controls.Add(Me.PicWidgReduc3)
        Me.GroupBox24.Controls.Add(Me.PicWidgNormal3)
        Me.GroupBox24.Controls.Add(Me.WidgPicSubtr3)
        Me.GroupBox24.Controls.Add(Me.Label1041)
        Me.GroupBox24.Controls.Add(Me.Label1042)
        Me.GroupBox24.Controls.Add(Me.Label1043)
        Me.GroupBox24.Controls.Add(Me.WidgSelect3)
        Me.GroupBox24.Controls.Add(Me.Label1045)
        Me.GroupBox24.Controls.Add(Me.WidgPicAdd3)
        Me.GroupBox24.Controls.Add(Me.WidgPicSave3)
        Me.GroupBox24.Controls.Add(Me.Widgfont3)
        Me.GroupBox24.Controls.Add(Me.WidgCount3)
        Me.GroupBox24.Controls.Add(Me.widgtme3)
        Me.GroupBox24.Controls.Add(Me.Label1044)
        Me.GroupBox24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.White
        Me.GroupBox24.Location = New System.Drawing.Point(4, 145)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox24.TabIndex = 1673
        Me.GroupBox24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox24, "Widget options  for Widget Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones para el Cuadro de la Applicación 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgListBox3
        '
        Me.WidgListBox3.AllowDrop = True
        Me.WidgListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgListBox3.FormattingEnabled = True
        Me.WidgListBox3.Location = New System.Drawing.Point(206, 14)
        Me.WidgListBox3.Name = "WidgListBox3"
        Me.WidgListBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgListBox3.Size = New System.Drawing.Size(608, 28)
        Me.WidgListBox3.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.WidgListBox3, "Add Widget Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Fotograf" & Global.Microsoft.VisualBasic.ChrW(237) & "as de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Widget Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en el Cuadro de Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 3.")
        '
        'PicWidgReduc3
        '
        Me.PicWidgReduc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgReduc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgReduc3.FlatAppearance.BorderSize = 0
        Me.PicWidgReduc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgReduc3.Image = My.Resources.Resources.arrow_left
        Me.PicWidgReduc3.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgReduc3.Name = "PicWidgReduc3"
        Me.PicWidgReduc3.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgReduc3.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicWidgReduc3, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgReduc3.UseVisualStyleBackColor = True
        '
        'PicWidgNormal3
        '
        Me.PicWidgNormal3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicWidgNormal3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWidgNormal3.FlatAppearance.BorderSize = 0
        Me.PicWidgNormal3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal3.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal3.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal3.Name = "PicWidgNormal3"
        Me.PicWidgNormal3.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal3.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal3, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicWidgNormal3.UseVisualStyleBackColor = True
        Me.PicWidgNormal3.Visible = False
        '
        'WidgPicSubtr3
        '
        Me.WidgPicSubtr3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr3.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr3.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr3.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr3.Name = "WidgPicSubtr3"
        Me.WidgPicSubtr3.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr3.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr3, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr3.UseVisualStyleBackColor = True
        '
        'Label1041
        '
        Me.Label1041.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1041.AutoSize = True
        Me.Label1041.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1041.ForeColor = System.Drawing.Color.White
        Me.Label1041.Location = New System.Drawing.Point(93, 22)
        Me.Label1041.Name = "Label1041"
        Me.Label1041.Size = New System.Drawing.Size(38, 13)
        Me.Label1041.TabIndex = 1610
        Me.Label1041.Text = "Timing"
        '
        'Label1042
        '
        Me.Label1042.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1042.AutoSize = True
        Me.Label1042.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1042.Location = New System.Drawing.Point(482, 22)
        Me.Label1042.Name = "Label1042"
        Me.Label1042.Size = New System.Drawing.Size(25, 13)
        Me.Label1042.TabIndex = 97
        Me.Label1042.Text = "Add"
        '
        'Label1043
        '
        Me.Label1043.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1043.AutoSize = True
        Me.Label1043.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1043.Location = New System.Drawing.Point(533, 22)
        Me.Label1043.Name = "Label1043"
        Me.Label1043.Size = New System.Drawing.Size(45, 13)
        Me.Label1043.TabIndex = 1596
        Me.Label1043.Text = "Remove"
        '
        'WidgSelect3
        '
        Me.WidgSelect3.AutoSize = True
        Me.WidgSelect3.Enabled = False
        Me.WidgSelect3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect3.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect3.Name = "WidgSelect3"
        Me.WidgSelect3.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect3.TabIndex = 25
        Me.WidgSelect3.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect3.UseVisualStyleBackColor = True
        '
        'Label1045
        '
        Me.Label1045.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1045.AutoSize = True
        Me.Label1045.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1045.Location = New System.Drawing.Point(598, 22)
        Me.Label1045.Name = "Label1045"
        Me.Label1045.Size = New System.Drawing.Size(65, 13)
        Me.Label1045.TabIndex = 67
        Me.Label1045.Text = "Save Picture"
        '
        'WidgPicAdd3
        '
        Me.WidgPicAdd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd3.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd3.Image = My.Resources.Resources.add
        Me.WidgPicAdd3.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd3.Name = "WidgPicAdd3"
        Me.WidgPicAdd3.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd3.TabIndex = 49
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd3, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(241) & "adir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on the External Screen Widget 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se V" & _
                Global.Microsoft.VisualBasic.ChrW(237) & "sualizar" & Global.Microsoft.VisualBasic.ChrW(225) & " en la Applicaci" & Global.Microsoft.VisualBasic.ChrW(243) & "n Widget 3 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd3.UseVisualStyleBackColor = True
        '
        'WidgPicSave3
        '
        Me.WidgPicSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave3.FlatAppearance.BorderSize = 0
        Me.WidgPicSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave3.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave3.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave3.Name = "WidgPicSave3"
        Me.WidgPicSave3.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave3.TabIndex = 33
        Me.ToolTip2.SetToolTip(Me.WidgPicSave3, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selecci" & Global.Microsoft.VisualBasic.ChrW(243) & "n.")
        Me.WidgPicSave3.UseVisualStyleBackColor = True
        '
        'Widgfont3
        '
        Me.Widgfont3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont3.FlatAppearance.BorderSize = 0
        Me.Widgfont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont3.Image = My.Resources.Resources.font
        Me.Widgfont3.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont3.Name = "Widgfont3"
        Me.Widgfont3.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont3.TabIndex = 79
        Me.ToolTip2.SetToolTip(Me.Widgfont3, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambi" & _
                "ar el Estilo y Tama" & Global.Microsoft.VisualBasic.ChrW(241) & "o del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont3.UseVisualStyleBackColor = True
        '
        'WidgCount3
        '
        Me.WidgCount3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount3.AutoSize = True
        Me.WidgCount3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount3.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount3.Name = "WidgCount3"
        Me.WidgCount3.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount3.TabIndex = 104
        Me.WidgCount3.Text = "0"
        '
        'widgtme3
        '
        Me.widgtme3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme3.Location = New System.Drawing.Point(58, 18)
        Me.widgtme3.MaxLength = 4
    End Sub
End Class
