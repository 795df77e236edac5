Partial Class collage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.TabPage1.Controls.Add(Me.TimesMoved6)
        Me.TabPage1.Controls.Add(Me.Label1253)
        Me.TabPage1.Controls.Add(Me.TimesMoved5)
        Me.TabPage1.Controls.Add(Me.Label1245)
        Me.TabPage1.Controls.Add(Me.TimesMoved4)
        Me.TabPage1.Controls.Add(Me.Label1243)
        Me.TabPage1.Controls.Add(Me.TimesMoved3)
        Me.TabPage1.Controls.Add(Me.Label1241)
        Me.TabPage1.Controls.Add(Me.TimesMoved2)
        Me.TabPage1.Controls.Add(Me.Label1240)
        Me.TabPage1.Controls.Add(Me.TimesMoved1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(824, 33)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Picture Statistics"
        '
        'CloseWPTPnlMnu5a
        '
        Me.CloseWPTPnlMnu5a.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu5a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu5a.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu5a.Location = New System.Drawing.Point(803, 9)
        Me.CloseWPTPnlMnu5a.Name = "CloseWPTPnlMnu5a"
        Me.CloseWPTPnlMnu5a.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu5a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu5a.TabIndex = 1702
        Me.CloseWPTPnlMnu5a.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu5a, "CloseMenu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label1247
        '
        Me.Label1247.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1247.AutoSize = True
        Me.Label1247.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1247.Location = New System.Drawing.Point(627, 18)
        Me.Label1247.Name = "Label1247"
        Me.Label1247.Size = New System.Drawing.Size(48, 13)
        Me.Label1247.TabIndex = 1701
        Me.Label1247.Text = "Frame 8:"
        '
        'TimesMoved8
        '
        Me.TimesMoved8.AutoSize = True
        Me.TimesMoved8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved8.Location = New System.Drawing.Point(681, 19)
        Me.TimesMoved8.Name = "TimesMoved8"
        Me.TimesMoved8.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved8.TabIndex = 1700
        Me.TimesMoved8.Text = "0"
        Me.TimesMoved8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved8, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1249
        '
        Me.Label1249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1249.AutoSize = True
        Me.Label1249.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1249.Location = New System.Drawing.Point(627, 4)
        Me.Label1249.Name = "Label1249"
        Me.Label1249.Size = New System.Drawing.Size(48, 13)
        Me.Label1249.TabIndex = 1699
        Me.Label1249.Text = "Frame 7:"
        '
        'TimesMoved7
        '
        Me.TimesMoved7.AutoSize = True
        Me.TimesMoved7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved7.Location = New System.Drawing.Point(681, 5)
        Me.TimesMoved7.Name = "TimesMoved7"
        Me.TimesMoved7.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved7.TabIndex = 1698
        Me.TimesMoved7.Text = "0"
        Me.TimesMoved7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved7, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1251
        '
        Me.Label1251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1251.AutoSize = True
        Me.Label1251.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1251.Location = New System.Drawing.Point(428, 18)
        Me.Label1251.Name = "Label1251"
        Me.Label1251.Size = New System.Drawing.Size(48, 13)
        Me.Label1251.TabIndex = 1697
        Me.Label1251.Text = "Frame 6:"
        '
        'TimesMoved6
        '
        Me.TimesMoved6.AutoSize = True
        Me.TimesMoved6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved6.Location = New System.Drawing.Point(482, 19)
        Me.TimesMoved6.Name = "TimesMoved6"
        Me.TimesMoved6.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved6.TabIndex = 1696
        Me.TimesMoved6.Text = "0"
        Me.TimesMoved6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved6, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1253
        '
        Me.Label1253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1253.AutoSize = True
        Me.Label1253.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1253.Location = New System.Drawing.Point(428, 3)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(48, 13)
        Me.Label1253.TabIndex = 1695
        Me.Label1253.Text = "Frame 5:"
        '
        'TimesMoved5
        '
        Me.TimesMoved5.AutoSize = True
        Me.TimesMoved5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved5.Location = New System.Drawing.Point(482, 4)
        Me.TimesMoved5.Name = "TimesMoved5"
        Me.TimesMoved5.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved5.TabIndex = 1694
        Me.TimesMoved5.Text = "0"
        Me.TimesMoved5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved5, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1245
        '
        Me.Label1245.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1245.AutoSize = True
        Me.Label1245.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1245.Location = New System.Drawing.Point(225, 18)
        Me.Label1245.Name = "Label1245"
        Me.Label1245.Size = New System.Drawing.Size(48, 13)
        Me.Label1245.TabIndex = 1693
        Me.Label1245.Text = "Frame 4:"
        '
        'TimesMoved4
        '
        Me.TimesMoved4.AutoSize = True
        Me.TimesMoved4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved4.Location = New System.Drawing.Point(279, 19)
        Me.TimesMoved4.Name = "TimesMoved4"
        Me.TimesMoved4.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved4.TabIndex = 1692
        Me.TimesMoved4.Text = "0"
        Me.TimesMoved4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved4, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1243
        '
        Me.Label1243.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1243.AutoSize = True
        Me.Label1243.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1243.Location = New System.Drawing.Point(225, 4)
        Me.Label1243.Name = "Label1243"
        Me.Label1243.Size = New System.Drawing.Size(48, 13)
        Me.Label1243.TabIndex = 1691
        Me.Label1243.Text = "Frame 3:"
        '
        'TimesMoved3
        '
        Me.TimesMoved3.AutoSize = True
        Me.TimesMoved3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved3.Location = New System.Drawing.Point(279, 5)
        Me.TimesMoved3.Name = "TimesMoved3"
        Me.TimesMoved3.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved3.TabIndex = 1690
        Me.TimesMoved3.Text = "0"
        Me.TimesMoved3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved3, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1241
        '
        Me.Label1241.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1241.AutoSize = True
        Me.Label1241.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1241.Location = New System.Drawing.Point(23, 18)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(48, 13)
        Me.Label1241.TabIndex = 1689
        Me.Label1241.Text = "Frame 2:"
        '
        'TimesMoved2
        '
        Me.TimesMoved2.AutoSize = True
        Me.TimesMoved2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved2.Location = New System.Drawing.Point(77, 19)
        Me.TimesMoved2.Name = "TimesMoved2"
        Me.TimesMoved2.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved2.TabIndex = 1688
        Me.TimesMoved2.Text = "0"
        Me.TimesMoved2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved2, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1240
        '
        Me.Label1240.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1240.AutoSize = True
        Me.Label1240.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1240.Location = New System.Drawing.Point(23, 3)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(48, 13)
        Me.Label1240.TabIndex = 1687
        Me.Label1240.Text = "Frame 1:"
        '
        'TimesMoved1
        '
        Me.TimesMoved1.AutoSize = True
        Me.TimesMoved1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMoved1.Location = New System.Drawing.Point(77, 4)
        Me.TimesMoved1.Name = "TimesMoved1"
        Me.TimesMoved1.Size = New System.Drawing.Size(10, 11)
        Me.TimesMoved1.TabIndex = 1686
        Me.TimesMoved1.Text = "0"
        Me.TimesMoved1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMoved1, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Black
        Me.TabPage27.Controls.Add(Me.GroupBox7)
        Me.TabPage27.Controls.Add(Me.GroupBox6)
        Me.TabPage27.Controls.Add(Me.GroupBox5)
        Me.TabPage27.Controls.Add(Me.GroupBox4)
        Me.TabPage27.Controls.Add(Me.GroupBox3)
        Me.TabPage27.Controls.Add(Me.GroupBox2)
        Me.TabPage27.Controls.Add(Me.GroupBox1)
        Me.TabPage27.Controls.Add(Me.playergrpcontrls)
        Me.TabPage27.Controls.Add(Me.TabControl11)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(0, 636)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Pictures List Options II - Listado de Opciones en Fotografias II"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PictureListBox9)
        Me.GroupBox7.Controls.Add(Me.PicReduc9)
        Me.GroupBox7.Controls.Add(Me.PicBoxNormal9)
        Me.GroupBox7.Controls.Add(Me.SavedPicList9)
        Me.GroupBox7.Controls.Add(Me.PicChngeSel9)
        Me.GroupBox7.Controls.Add(Me.PicSelSubtr9)
        Me.GroupBox7.Controls.Add(Me.PicListTime9)
        Me.GroupBox7.Controls.Add(Me.PicListFont9)
        Me.GroupBox7.Controls.Add(Me.savePiclist9)
        Me.GroupBox7.Controls.Add(Me.PicSeladd9)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.PiclistboxLbQty9)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(10, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox7.TabIndex = 1657
        Me.GroupBox7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox7, "Picture options  for Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para " & _
                "el Cuadro 1.")
        '
        'PictureListBox9
        '
        Me.PictureListBox9.AllowDrop = True
        Me.PictureListBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox9.FormattingEnabled = True
        Me.PictureListBox9.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox9.Name = "PictureListBox9"
        Me.PictureListBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox9.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox9.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.PictureListBox9, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pictur" & _
                "e Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 1.")
        '
        'PicReduc9
        '
        Me.PicReduc9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc9.FlatAppearance.BorderSize = 0
        Me.PicReduc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc9.Image = My.Resources.Resources.arrow_left
        Me.PicReduc9.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc9.Name = "PicReduc9"
        Me.PicReduc9.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc9.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc9, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc9.UseVisualStyleBackColor = True
        '
        'PicBoxNormal9
        '
        Me.PicBoxNormal9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal9.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal9.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal9.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal9.Name = "PicBoxNormal9"
        Me.PicBoxNormal9.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal9.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal9, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal9.UseVisualStyleBackColor = True
        Me.PicBoxNormal9.Visible = False
        '
        'SavedPicList9
        '
        Me.SavedPicList9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList9.FlatAppearance.BorderSize = 0
        Me.SavedPicList9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList9.Image = My.Resources.Resources.add
        Me.SavedPicList9.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList9.Name = "SavedPicList9"
        Me.SavedPicList9.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList9.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList9, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList9.UseVisualStyleBackColor = True
        '
        'PicChngeSel9
        '
        Me.PicChngeSel9.AutoSize = True
        Me.PicChngeSel9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel9.Enabled = False
        Me.PicChngeSel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel9.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel9.Name = "PicChngeSel9"
        Me.PicChngeSel9.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel9.TabIndex = 23
        Me.PicChngeSel9.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel9, "Seleccionar.")
        Me.PicChngeSel9.UseVisualStyleBackColor = True
        '
        'PicSelSubtr9
        '
        Me.PicSelSubtr9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr9.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr9.Image = My.Resources.Resources.minus
        Me.PicSelSubtr9.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr9.Name = "PicSelSubtr9"
        Me.PicSelSubtr9.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr9.TabIndex = 1596
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr9, "Remover selección.")
        Me.PicSelSubtr9.UseVisualStyleBackColor = True
        '
        'PicListTime9
        '
        Me.PicListTime9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime9.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime9.MaxLength = 4
        Me.PicListTime9.Name = "PicListTime9"
        Me.PicListTime9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicListTime9.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime9.TabIndex = 89
        Me.PicListTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime9, "Sequencia de tiempo.")
        '
        'PicListFont9
        '
        Me.PicListFont9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont9.FlatAppearance.BorderSize = 0
        Me.PicListFont9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont9.Image = My.Resources.Resources.font
        Me.PicListFont9.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont9.Name = "PicListFont9"
        Me.PicListFont9.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont9.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.PicListFont9, "Tamaño y estilo de la letra.")
        Me.PicListFont9.UseVisualStyleBackColor = True
        '
        'savePiclist9
        '
        Me.savePiclist9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist9.FlatAppearance.BorderSize = 0
        Me.savePiclist9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist9.Image = My.Resources.Resources.page_save
        Me.savePiclist9.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist9.Name = "savePiclist9"
        Me.savePiclist9.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist9.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.savePiclist9, "Guardar el listado de selecciones.")
        Me.savePiclist9.UseVisualStyleBackColor = True
        '
        'PicSeladd9
        '
        Me.PicSeladd9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd9.FlatAppearance.BorderSize = 0
        Me.PicSeladd9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd9.Image = My.Resources.Resources.add
        Me.PicSeladd9.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd9.Name = "PicSeladd9"
        Me.PicSeladd9.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd9.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.PicSeladd9, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pict" & _
                "ure Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 1.")
        Me.PicSeladd9.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(43, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 13)
        Me.Label53.TabIndex = 1610
        Me.Label53.Text = "Timing"
        '
        'PiclistboxLbQty9
        '
        Me.PiclistboxLbQty9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty9.AutoSize = True
        Me.PiclistboxLbQty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty9.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty9.Name = "PiclistboxLbQty9"
        Me.PiclistboxLbQty9.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty9.TabIndex = 102
        Me.PiclistboxLbQty9.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty9, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de " & _
                "Selecciones.")
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label54.AutoSize = True
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(633, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 13)
        Me.Label54.TabIndex = 97
        Me.Label54.Text = "Add"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(713, 18)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 1596
        Me.Label55.Text = "Remove"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(556, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 13)
        Me.Label56.TabIndex = 98
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(121, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 13)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(633, 39)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 13)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = "Save List"
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(713, 41)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 13)
        Me.Label59.TabIndex = 1628
        Me.Label59.Text = "Load List"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PictureListBox10)
        Me.GroupBox6.Controls.Add(Me.PicReduc10)
        Me.GroupBox6.Controls.Add(Me.PicBoxNormal10)
        Me.GroupBox6.Controls.Add(Me.SavedPicList10)
        Me.GroupBox6.Controls.Add(Me.PicSelSubtr10)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.PicChngeSel10)
        Me.GroupBox6.Controls.Add(Me.PicSeladd10)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.PicListFont10)
        Me.GroupBox6.Controls.Add(Me.savePiclist10)
        Me.GroupBox6.Controls.Add(Me.PicListTime10)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.PiclistboxLbQty10)
        Me.GroupBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(11, 71)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox6.TabIndex = 1656
        Me.GroupBox6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox6, "Picture options  for Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para " & _
                "el Cuadro 2.")
        '
        'PictureListBox10
        '
        Me.PictureListBox10.AllowDrop = True
        Me.PictureListBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox10.FormattingEnabled = True
        Me.PictureListBox10.Location = New System.Drawing.Point(175, 15)
        Me.PictureListBox10.Name = "PictureListBox10"
        Me.PictureListBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox10.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox10.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.PictureListBox10, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pictur" & _
                "e Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 2.")
        '
        'PicReduc10
        '
        Me.PicReduc10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc10.FlatAppearance.BorderSize = 0
        Me.PicReduc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc10.Image = My.Resources.Resources.arrow_left
        Me.PicReduc10.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc10.Name = "PicReduc10"
        Me.PicReduc10.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc10.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc10, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc10.UseVisualStyleBackColor = True
        '
        'PicBoxNormal10
        '
        Me.PicBoxNormal10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal10.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal10.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal10.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal10.Name = "PicBoxNormal10"
        Me.PicBoxNormal10.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal10.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal10, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal10.UseVisualStyleBackColor = True
        Me.PicBoxNormal10.Visible = False
        '
        'SavedPicList10
        '
        Me.SavedPicList10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList10.FlatAppearance.BorderSize = 0
        Me.SavedPicList10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList10.Image = My.Resources.Resources.add
        Me.SavedPicList10.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList10.Name = "SavedPicList10"
        Me.SavedPicList10.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList10.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList10, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList10.UseVisualStyleBackColor = True
        '
        'PicSelSubtr10
        '
        Me.PicSelSubtr10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr10.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr10.Image = My.Resources.Resources.minus
        Me.PicSelSubtr10.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr10.Name = "PicSelSubtr10"
        Me.PicSelSubtr10.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr10.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr10, "Remover selección.")
        Me.PicSelSubtr10.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(43, 38)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 1610
        Me.Label44.Text = "Timing"
        '
        'PicChngeSel10
        '
        Me.PicChngeSel10.AutoSize = True
        Me.PicChngeSel10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel10.Enabled = False
        Me.PicChngeSel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel10.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel10.Name = "PicChngeSel10"
        Me.PicChngeSel10.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel10.TabIndex = 24
        Me.PicChngeSel10.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel10, "Seleccionar.")
        Me.PicChngeSel10.UseVisualStyleBackColor = True
        '
        'PicSeladd10
        '
        Me.PicSeladd10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd10.FlatAppearance.BorderSize = 0
        Me.PicSeladd10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd10.Image = My.Resources.Resources.add
        Me.PicSeladd10.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd10.Name = "PicSeladd10"
        Me.PicSeladd10.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd10.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.PicSeladd10, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pict" & _
                "ure Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 2.")
        Me.PicSeladd10.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.AutoSize = True
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label45.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(633, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 13)
        Me.Label45.TabIndex = 97
        Me.Label45.Text = "Add"
        '
        'PicListFont10
        '
        Me.PicListFont10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont10.FlatAppearance.BorderSize = 0
        Me.PicListFont10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont10.Image = My.Resources.Resources.font
        Me.PicListFont10.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont10.Name = "PicListFont10"
        Me.PicListFont10.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont10.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.PicListFont10, "Tamaño y estilo de la letra.")
        Me.PicListFont10.UseVisualStyleBackColor = True
        '
        'savePiclist10
        '
        Me.savePiclist10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist10.FlatAppearance.BorderSize = 0
        Me.savePiclist10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savePiclist10.Image = My.Resources.Resources.page_save
        Me.savePiclist10.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist10.Name = "savePiclist10"
        Me.savePiclist10.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist10.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.savePiclist10, "Guardar el listado de selecciones.")
        Me.savePiclist10.UseVisualStyleBackColor = True
        '
        'PicListTime10
        '
        Me.PicListTime10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime10.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime10.MaxLength = 4
        Me.PicListTime10.Name = "PicListTime10"
        Me.PicListTime10.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime10.TabIndex = 90
        Me.PicListTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime10, "Sequencia de tiempo.")
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label48.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(713, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 1596
        Me.Label48.Text = "Remove"
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(556, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(0, 13)
        Me.Label49.TabIndex = 98
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(121, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 13)
        Me.Label50.TabIndex = 86
        Me.Label50.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label51.AutoSize = True
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label51.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(633, 39)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 13)
        Me.Label51.TabIndex = 67
        Me.Label51.Text = "Save List"
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.AutoSize = True
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(713, 41)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(49, 13)
        Me.Label52.TabIndex = 1628
        Me.Label52.Text = "Load List"
        '
        'PiclistboxLbQty10
        '
        Me.PiclistboxLbQty10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty10.AutoSize = True
        Me.PiclistboxLbQty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty10.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty10.Name = "PiclistboxLbQty10"
        Me.PiclistboxLbQty10.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty10.TabIndex = 103
        Me.PiclistboxLbQty10.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty10, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de " & _
                "Selecciones.")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureListBox11)
        Me.GroupBox5.Controls.Add(Me.PicReduc11)
        Me.GroupBox5.Controls.Add(Me.PicBoxNormal11)
        Me.GroupBox5.Controls.Add(Me.SavedPicList11)
        Me.GroupBox5.Controls.Add(Me.PicSelSubtr11)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.PicChngeSel11)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.PicSeladd11)
        Me.GroupBox5.Controls.Add(Me.PiclistboxLbQty11)
        Me.GroupBox5.Controls.Add(Me.savePiclist11)
        Me.GroupBox5.Controls.Add(Me.PicListFont11)
        Me.GroupBox5.Controls.Add(Me.PicListTime11)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(10, 141)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox5.TabIndex = 1655
        Me.GroupBox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox5, "Picture options  for Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para " & _
                "el Cuadro 3.")
        '
        'PictureListBox11
        '
        Me.PictureListBox11.AllowDrop = True
        Me.PictureListBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox11.FormattingEnabled = True
        Me.PictureListBox11.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox11.Name = "PictureListBox11"
        Me.PictureListBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox11.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox11.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.PictureListBox11, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pictur" & _
                "e Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 3.")
        '
        'PicReduc11
        '
        Me.PicReduc11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc11.FlatAppearance.BorderSize = 0
        Me.PicReduc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc11.Image = My.Resources.Resources.arrow_left
        Me.PicReduc11.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc11.Name = "PicReduc11"
        Me.PicReduc11.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc11.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc11, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc11.UseVisualStyleBackColor = True
        '
        'PicBoxNormal11
        '
        Me.PicBoxNormal11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal11.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal11.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal11.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal11.Name = "PicBoxNormal11"
        Me.PicBoxNormal11.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal11.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal11, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal11.UseVisualStyleBackColor = True
        Me.PicBoxNormal11.Visible = False
        '
        'SavedPicList11
        '
        Me.SavedPicList11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList11.FlatAppearance.BorderSize = 0
        Me.SavedPicList11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList11.Image = My.Resources.Resources.add
        Me.SavedPicList11.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList11.Name = "SavedPicList11"
        Me.SavedPicList11.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList11.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList11, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList11.UseVisualStyleBackColor = True
        '
        'PicSelSubtr11
        '
        Me.PicSelSubtr11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr11.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr11.Image = My.Resources.Resources.minus
        Me.PicSelSubtr11.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr11.Name = "PicSelSubtr11"
        Me.PicSelSubtr11.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr11.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr11, "Remover selección.")
        Me.PicSelSubtr11.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(43, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 1610
        Me.Label34.Text = "Timing"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(633, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 13)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "Add"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(713, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 1596
        Me.Label36.Text = "Remove"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(556, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 13)
        Me.Label37.TabIndex = 98
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(121, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicChngeSel11
        '
        Me.PicChngeSel11.AutoSize = True
        Me.PicChngeSel11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel11.Enabled = False
        Me.PicChngeSel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel11.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel11.Name = "PicChngeSel11"
        Me.PicChngeSel11.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel11.TabIndex = 25
        Me.PicChngeSel11.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel11, "Seleccionar.")
        Me.PicChngeSel11.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label41.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(633, 39)
        Me.Label41.Name = "Label41"

    End Sub

End Class
