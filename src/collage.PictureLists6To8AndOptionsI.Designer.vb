Partial Class collage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'PiclistboxLbQty5
        '
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty5, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Selecciones.")
        '
        'PicSeladd5
        '
        Me.PicSeladd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd5.FlatAppearance.BorderSize = 0
        Me.PicSeladd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd5.Image = My.Resources.Resources.add
        Me.PicSeladd5.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd5.Name = "PicSeladd5"
        Me.PicSeladd5.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd5.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.PicSeladd5, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed " & _
                "on Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 5.")
        Me.PicSeladd5.UseVisualStyleBackColor = True
        '
        'savePiclist5
        '
        Me.savePiclist5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist5.FlatAppearance.BorderSize = 0
        Me.savePiclist5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist5.Image = My.Resources.Resources.page_save
        Me.savePiclist5.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist5.Name = "savePiclist5"
        Me.savePiclist5.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist5.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.savePiclist5, "Guardar el listado de selecciones.")
        Me.savePiclist5.UseVisualStyleBackColor = True
        '
        'PicListFont5
        '
        Me.PicListFont5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont5.FlatAppearance.BorderSize = 0
        Me.PicListFont5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont5.Image = My.Resources.Resources.font
        Me.PicListFont5.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont5.Name = "PicListFont5"
        Me.PicListFont5.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont5.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.PicListFont5, "Tamaño y estilo de la letra.")
        Me.PicListFont5.UseVisualStyleBackColor = True
        '
        'PicChngeSel5
        '
        Me.PicChngeSel5.AutoSize = True
        Me.PicChngeSel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel5.Enabled = False
        Me.PicChngeSel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel5.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel5.Name = "PicChngeSel5"
        Me.PicChngeSel5.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel5.TabIndex = 27
        Me.PicChngeSel5.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel5, "Seleccionar.")
        Me.PicChngeSel5.UseVisualStyleBackColor = True
        '
        'PicListTime5
        '
        Me.PicListTime5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime5.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime5.MaxLength = 4
        Me.PicListTime5.Name = "PicListTime5"
        Me.PicListTime5.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime5.TabIndex = 93
        Me.PicListTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime5, "Sequencia de tiempo.")
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PictureListBox6)
        Me.GroupBox10.Controls.Add(Me.PicReduc6)
        Me.GroupBox10.Controls.Add(Me.PicBoxNormal6)
        Me.GroupBox10.Controls.Add(Me.SavedPicList6)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.PicSelSubtr6)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.PiclistboxLbQty6)
        Me.GroupBox10.Controls.Add(Me.PicSeladd6)
        Me.GroupBox10.Controls.Add(Me.savePiclist6)
        Me.GroupBox10.Controls.Add(Me.PicListFont6)
        Me.GroupBox10.Controls.Add(Me.PicListTime6)
        Me.GroupBox10.Controls.Add(Me.PicChngeSel6)
        Me.GroupBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(11, 351)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox10.TabIndex = 1653
        Me.GroupBox10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox10, "Picture options  for Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para el Cuadro 6.")
        '
        'PictureListBox6
        '
        Me.PictureListBox6.AllowDrop = True
        Me.PictureListBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox6.FormattingEnabled = True
        Me.PictureListBox6.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox6.Name = "PictureListBox6"
        Me.PictureListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox6.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox6.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.PictureListBox6, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 6.")
        '
        'PicReduc6
        '
        Me.PicReduc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc6.FlatAppearance.BorderSize = 0
        Me.PicReduc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc6.Image = My.Resources.Resources.arrow_left
        Me.PicReduc6.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc6.Name = "PicReduc6"
        Me.PicReduc6.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc6.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc6, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc6.UseVisualStyleBackColor = True
        '
        'PicBoxNormal6
        '
        Me.PicBoxNormal6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal6.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal6.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal6.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal6.Name = "PicBoxNormal6"
        Me.PicBoxNormal6.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal6.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal6, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal6.UseVisualStyleBackColor = True
        Me.PicBoxNormal6.Visible = False
        '
        'SavedPicList6
        '
        Me.SavedPicList6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList6.FlatAppearance.BorderSize = 0
        Me.SavedPicList6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList6.Image = My.Resources.Resources.add
        Me.SavedPicList6.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList6.Name = "SavedPicList6"
        Me.SavedPicList6.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList6.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList6, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList6.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(43, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 1610
        Me.Label12.Text = "Timing"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label28.Location = New System.Drawing.Point(633, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "Add"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(713, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 1596
        Me.Label38.Text = "Remove"
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(556, 29)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 13)
        Me.Label73.TabIndex = 98
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(121, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(48, 13)
        Me.Label74.TabIndex = 86
        Me.Label74.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicSelSubtr6
        '
        Me.PicSelSubtr6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr6.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr6.Image = My.Resources.Resources.minus
        Me.PicSelSubtr6.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr6.Name = "PicSelSubtr6"
        Me.PicSelSubtr6.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr6.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr6, "Remover selección.")
        Me.PicSelSubtr6.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label75.AutoSize = True
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label75.Location = New System.Drawing.Point(633, 39)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(48, 13)
        Me.Label75.TabIndex = 67
        Me.Label75.Text = "Save List"
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(713, 41)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 13)
        Me.Label76.TabIndex = 1628
        Me.Label76.Text = "Load List"
        '
        'PiclistboxLbQty6
        '
        Me.PiclistboxLbQty6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty6.AutoSize = True
        Me.PiclistboxLbQty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty6.Location = New System.Drawing.Point(515, 30)
        Me.PiclistboxLbQty6.Name = "PiclistboxLbQty6"
        Me.PiclistboxLbQty6.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty6.TabIndex = 107
        Me.PiclistboxLbQty6.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty6, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Selecciones.")
        '
        'PicSeladd6
        '
        Me.PicSeladd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd6.FlatAppearance.BorderSize = 0
        Me.PicSeladd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd6.Image = My.Resources.Resources.add
        Me.PicSeladd6.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd6.Name = "PicSeladd6"
        Me.PicSeladd6.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd6.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.PicSeladd6, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 6.")
        Me.PicSeladd6.UseVisualStyleBackColor = True
        '
        'savePiclist6
        '
        Me.savePiclist6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist6.FlatAppearance.BorderSize = 0
        Me.savePiclist6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist6.Image = My.Resources.Resources.page_save
        Me.savePiclist6.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist6.Name = "savePiclist6"
        Me.savePiclist6.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist6.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.savePiclist6, "Guardar el listado de selecciones.")
        Me.savePiclist6.UseVisualStyleBackColor = True
        '
        'PicListFont6
        '
        Me.PicListFont6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont6.FlatAppearance.BorderSize = 0
        Me.PicListFont6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont6.Image = My.Resources.Resources.font
        Me.PicListFont6.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont6.Name = "PicListFont6"
        Me.PicListFont6.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont6.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.PicListFont6, "Tamaño y estilo de la letra.")
        Me.PicListFont6.UseVisualStyleBackColor = True
        '
        'PicListTime6
        '
        Me.PicListTime6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime6.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime6.MaxLength = 4
        Me.PicListTime6.Name = "PicListTime6"
        Me.PicListTime6.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime6.TabIndex = 94
        Me.PicListTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime6, "Sequencia de tiempo.")
        '
        'PicChngeSel6
        '
        Me.PicChngeSel6.AutoSize = True
        Me.PicChngeSel6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel6.Enabled = False
        Me.PicChngeSel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel6.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel6.Name = "PicChngeSel6"
        Me.PicChngeSel6.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel6.TabIndex = 28
        Me.PicChngeSel6.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel6, "Seleccionar.")
        Me.PicChngeSel6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureListBox7)
        Me.GroupBox9.Controls.Add(Me.PicReduc7)
        Me.GroupBox9.Controls.Add(Me.PicBoxNormal7)
        Me.GroupBox9.Controls.Add(Me.SavedPicList7)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.PicSelSubtr7)
        Me.GroupBox9.Controls.Add(Me.PiclistboxLbQty7)
        Me.GroupBox9.Controls.Add(Me.PicSeladd7)
        Me.GroupBox9.Controls.Add(Me.savePiclist7)
        Me.GroupBox9.Controls.Add(Me.PicListFont7)
        Me.GroupBox9.Controls.Add(Me.PicChngeSel7)
        Me.GroupBox9.Controls.Add(Me.PicListTime7)
        Me.GroupBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(11, 421)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox9.TabIndex = 1652
        Me.GroupBox9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox9, "Picture options  for Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para el Cuadro 7.")
        '
        'PictureListBox7
        '
        Me.PictureListBox7.AllowDrop = True
        Me.PictureListBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox7.FormattingEnabled = True
        Me.PictureListBox7.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox7.Name = "PictureListBox7"
        Me.PictureListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox7.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox7.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.PictureListBox7, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 7.")
        '
        'PicReduc7
        '
        Me.PicReduc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc7.FlatAppearance.BorderSize = 0
        Me.PicReduc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc7.Image = My.Resources.Resources.arrow_left
        Me.PicReduc7.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc7.Name = "PicReduc7"
        Me.PicReduc7.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc7.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc7, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc7.UseVisualStyleBackColor = True
        '
        'PicBoxNormal7
        '
        Me.PicBoxNormal7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal7.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal7.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal7.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal7.Name = "PicBoxNormal7"
        Me.PicBoxNormal7.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal7.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal7, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal7.UseVisualStyleBackColor = True
        Me.PicBoxNormal7.Visible = False
        '
        'SavedPicList7
        '
        Me.SavedPicList7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList7.FlatAppearance.BorderSize = 0
        Me.SavedPicList7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList7.Image = My.Resources.Resources.add
        Me.SavedPicList7.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList7.Name = "SavedPicList7"
        Me.SavedPicList7.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList7.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList7, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(43, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1610
        Me.Label1.Text = "Timing"
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label67.AutoSize = True
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label67.Location = New System.Drawing.Point(633, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 13)
        Me.Label67.TabIndex = 97
        Me.Label67.Text = "Add"
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(713, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 13)
        Me.Label68.TabIndex = 1596
        Me.Label68.Text = "Remove"
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(556, 29)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 13)
        Me.Label69.TabIndex = 98
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(121, 28)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(48, 13)
        Me.Label70.TabIndex = 86
        Me.Label70.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label71.AutoSize = True
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label71.Location = New System.Drawing.Point(633, 39)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(48, 13)
        Me.Label71.TabIndex = 67
        Me.Label71.Text = "Save List"
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(713, 41)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(49, 13)
        Me.Label72.TabIndex = 1628
        Me.Label72.Text = "Load List"
        '
        'PicSelSubtr7
        '
        Me.PicSelSubtr7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr7.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr7.Image = My.Resources.Resources.minus
        Me.PicSelSubtr7.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr7.Name = "PicSelSubtr7"
        Me.PicSelSubtr7.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr7.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr7, "Remover selección.")
        Me.PicSelSubtr7.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty7
        '
        Me.PiclistboxLbQty7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty7.AutoSize = True
        Me.PiclistboxLbQty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty7.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty7.Name = "PiclistboxLbQty7"
        Me.PiclistboxLbQty7.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty7.TabIndex = 108
        Me.PiclistboxLbQty7.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty7, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Selecciones.")
        '
        'PicSeladd7
        '
        Me.PicSeladd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd7.FlatAppearance.BorderSize = 0
        Me.PicSeladd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd7.Image = My.Resources.Resources.add
        Me.PicSeladd7.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd7.Name = "PicSeladd7"
        Me.PicSeladd7.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd7.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.PicSeladd7, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 7.")
        Me.PicSeladd7.UseVisualStyleBackColor = True
        '
        'savePiclist7
        '
        Me.savePiclist7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist7.FlatAppearance.BorderSize = 0
        Me.savePiclist7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist7.Image = My.Resources.Resources.page_save
        Me.savePiclist7.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist7.Name = "savePiclist7"
        Me.savePiclist7.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist7.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.savePiclist7, "Guardar el listado de selecciones.")
        Me.savePiclist7.UseVisualStyleBackColor = True
        '
        'PicListFont7
        '
        Me.PicListFont7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont7.FlatAppearance.BorderSize = 0
        Me.PicListFont7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont7.Image = My.Resources.Resources.font
        Me.PicListFont7.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont7.Name = "PicListFont7"
        Me.PicListFont7.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont7.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.PicListFont7, "Tamaño y estilo de la letra.")
        Me.PicListFont7.UseVisualStyleBackColor = True
        '
        'PicChngeSel7
        '
        Me.PicChngeSel7.AutoSize = True
        Me.PicChngeSel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel7.Enabled = False
        Me.PicChngeSel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel7.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel7.Name = "PicChngeSel7"
        Me.PicChngeSel7.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel7.TabIndex = 29
        Me.PicChngeSel7.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel7, "Seleccionar.")
        Me.PicChngeSel7.UseVisualStyleBackColor = True
        '
        'PicListTime7
        '
        Me.PicListTime7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime7.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime7.MaxLength = 4
        Me.PicListTime7.Name = "PicListTime7"
        Me.PicListTime7.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime7.TabIndex = 95
        Me.PicListTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime7, "Sequencia de tiempo.")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureListBox8)
        Me.GroupBox8.Controls.Add(Me.PicReduc8)
        Me.GroupBox8.Controls.Add(Me.PicBoxNormal8)
        Me.GroupBox8.Controls.Add(Me.SavedPicList8)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.PicSelSubtr8)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.PicChngeSel8)
        Me.GroupBox8.Controls.Add(Me.PicListTime8)
        Me.GroupBox8.Controls.Add(Me.PicListFont8)
        Me.GroupBox8.Controls.Add(Me.PiclistboxLbQty8)
        Me.GroupBox8.Controls.Add(Me.savePiclist8)
        Me.GroupBox8.Controls.Add(Me.PicSeladd8)
        Me.GroupBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(10, 491)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox8.TabIndex = 1651
        Me.GroupBox8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox8, "Picture options  for Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografias para el Cuadro 8.")
        '
        'PictureListBox8
        '
        Me.PictureListBox8.AllowDrop = True
        Me.PictureListBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox8.FormattingEnabled = True
        Me.PictureListBox8.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox8.Name = "PictureListBox8"
        Me.PictureListBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox8.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox8.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.PictureListBox8, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 8.")
        '
        'PicReduc8
        '
        Me.PicReduc8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc8.FlatAppearance.BorderSize = 0
        Me.PicReduc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc8.Image = My.Resources.Resources.arrow_left
        Me.PicReduc8.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc8.Name = "PicReduc8"
        Me.PicReduc8.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc8.TabIndex = 1672
        Me.ToolTip2.SetToolTip(Me.PicReduc8, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc8.UseVisualStyleBackColor = True
        '
        'PicBoxNormal8
        '
        Me.PicBoxNormal8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal8.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal8.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal8.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal8.Name = "PicBoxNormal8"
        Me.PicBoxNormal8.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal8.TabIndex = 1671
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal8, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal8.UseVisualStyleBackColor = True
        Me.PicBoxNormal8.Visible = False
        '
        'SavedPicList8
        '
        Me.SavedPicList8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList8.FlatAppearance.BorderSize = 0
        Me.SavedPicList8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList8.Image = My.Resources.Resources.add
        Me.SavedPicList8.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList8.Name = "SavedPicList8"
        Me.SavedPicList8.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList8.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList8, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList8.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(43, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 1610
        Me.Label60.Text = "Timing"
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label61.AutoSize = True
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label61.Location = New System.Drawing.Point(633, 18)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 13)
        Me.Label61.TabIndex = 97
        Me.Label61.Text = "Add"
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(713, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 1596
        Me.Label62.Text = "Remove"
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(556, 29)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 13)
        Me.Label63.TabIndex = 98
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(121, 28)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(48, 13)
        Me.Label64.TabIndex = 86
        Me.Label64.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label65.AutoSize = True
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label65.Location = New System.Drawing.Point(633, 39)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 13)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "Save List"
        '
        'PicSelSubtr8
        '
        Me.PicSelSubtr8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr8.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr8.Image = My.Resources.Resources.minus
        Me.PicSelSubtr8.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr8.Name = "PicSelSubtr8"
        Me.PicSelSubtr8.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr8.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr8, "Remover selección.")
        Me.PicSelSubtr8.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(713, 41)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 13)
        Me.Label66.TabIndex = 1628
        Me.Label66.Text = "Load List"
        '
        'PicChngeSel8
        '
        Me.PicChngeSel8.AutoSize = True
        Me.PicChngeSel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel8.Enabled = False
        Me.PicChngeSel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel8.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel8.Name = "PicChngeSel8"
        Me.PicChngeSel8.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel8.TabIndex = 30
        Me.PicChngeSel8.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel8, "Seleccionar.")
        Me.PicChngeSel8.UseVisualStyleBackColor = True
        '
        'PicListTime8
        '
        Me.PicListTime8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime8.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime8.MaxLength = 4
        Me.PicListTime8.Name = "PicListTime8"
        Me.PicListTime8.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime8.TabIndex = 96
        Me.PicListTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime8, "Sequencia de tiempo.")
        '
        'PicListFont8
        '
        Me.PicListFont8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont8.FlatAppearance.BorderSize = 0
        Me.PicListFont8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont8.Image = My.Resources.Resources.font
        Me.PicListFont8.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont8.Name = "PicListFont8"
        Me.PicListFont8.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont8.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.PicListFont8, "Tamaño y estilo de la letra.")
        Me.PicListFont8.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty8
        '
        Me.PiclistboxLbQty8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty8.AutoSize = True
        Me.PiclistboxLbQty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty8.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty8.Name = "PiclistboxLbQty8"
        Me.PiclistboxLbQty8.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty8.TabIndex = 109
        Me.PiclistboxLbQty8.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty8, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Selecciones.")
        '
        'savePiclist8
        '
        Me.savePiclist8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist8.FlatAppearance.BorderSize = 0
        Me.savePiclist8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist8.Image = My.Resources.Resources.page_save
        Me.savePiclist8.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist8.Name = "savePiclist8"
        Me.savePiclist8.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist8.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.savePiclist8, "Guardar el listado de selecciones.")
        Me.savePiclist8.UseVisualStyleBackColor = True
        '
        'PicSeladd8
        '
        Me.PicSeladd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd8.FlatAppearance.BorderSize = 0
        Me.PicSeladd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd8.Image = My.Resources.Resources.add
        Me.PicSeladd8.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd8.Name = "PicSeladd8"
        Me.PicSeladd8.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd8.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.PicSeladd8, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 8.")
        Me.PicSeladd8.UseVisualStyleBackColor = True
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage41)
        Me.TabControl10.Controls.Add(Me.TabPage1)
        Me.TabControl10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl10.Location = New System.Drawing.Point(10, 563)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(832, 59)
        Me.TabControl10.TabIndex = 1648
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.Black
        Me.TabPage41.Controls.Add(Me.CollagWithTimChk1)
        Me.TabPage41.Controls.Add(Me.ActvCollageChk1)
        Me.TabPage41.Controls.Add(Me.WebPiclose)
        Me.TabPage41.Controls.Add(Me.Label890)
        Me.TabPage41.Controls.Add(Me.RandomPicMvmnts1)
        Me.TabPage41.Controls.Add(Me.EraseAllPicBxs)
        Me.TabPage41.Controls.Add(Me.PicListRepeat1)
        Me.TabPage41.Controls.Add(Me.ActivarSelectores1)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(824, 33)
        Me.TabPage41.TabIndex = 0
        Me.TabPage41.Text = "Pictures Options I - Opciones en Fotografias I"
        '
        'CollagWithTimChk1
        '
        Me.CollagWithTimChk1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CollagWithTimChk1.AutoSize = True
        Me.CollagWithTimChk1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CollagWithTimChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagWithTimChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollagWithTimChk1.ForeColor = System.Drawing.Color.PeachPuff
        Me.CollagWithTimChk1.Location = New System.Drawing.Point(235, 9)
        Me.CollagWithTimChk1.Name = "CollagWithTimChk1"
        Me.CollagWithTimChk1.Size = New System.Drawing.Size(143, 17)
        Me.CollagWithTimChk1.TabIndex = 1653
        Me.CollagWithTimChk1.Text = "Automatic Frame Resizing"
        Me.ToolTip1.SetToolTip(Me.CollagWithTimChk1, "Con Sequencia de Tiempo.")
        Me.CollagWithTimChk1.UseVisualStyleBackColor = True
        '
        'ActvCollageChk1
        '
        Me.ActvCollageChk1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActvCollageChk1.AutoSize = True
        Me.ActvCollageChk1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActvCollageChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvCollageChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvCollageChk1.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActvCollageChk1.Location = New System.Drawing.Point(135, 9)
        Me.ActvCollageChk1.Name = "ActvCollageChk1"
        Me.ActvCollageChk1.Size = New System.Drawing.Size(78, 17)
        Me.ActvCollageChk1.TabIndex = 1652
        Me.ActvCollageChk1.Text = "Activate Set"
        Me.ToolTip1.SetToolTip(Me.ActvCollageChk1, "Activar Grupo.")
        Me.ActvCollageChk1.UseVisualStyleBackColor = True
        '
        'WebPiclose
        '
        Me.WebPiclose.BackColor = System.Drawing.Color.Transparent
        Me.WebPiclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebPiclose.Image = My.Resources.Resources.power_off
        Me.WebPiclose.Location = New System.Drawing.Point(803, 9)
        Me.WebPiclose.Name = "WebPiclose"
        Me.WebPiclose.Size = New System.Drawing.Size(16, 16)
        Me.WebPiclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WebPiclose.TabIndex = 1646
        Me.WebPiclose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WebPiclose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label890
        '
        Me.Label890.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label890.AutoSize = True
        Me.Label890.BackColor = System.Drawing.Color.Transparent
        Me.Label890.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.ForeColor = System.Drawing.Color.White
        Me.Label890.Location = New System.Drawing.Point(661, 11)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(109, 13)
        Me.Label890.TabIndex = 1642
        Me.Label890.Text = "Remove all Selections"
        '
        'RandomPicMvmnts1
        '
        Me.RandomPicMvmnts1.AutoSize = True
        Me.RandomPicMvmnts1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RandomPicMvmnts1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicMvmnts1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicMvmnts1.Location = New System.Drawing.Point(401, 9)
        Me.RandomPicMvmnts1.Name = "RandomPicMvmnts1"
        Me.RandomPicMvmnts1.Size = New System.Drawing.Size(93, 17)
        Me.RandomPicMvmnts1.TabIndex = 1595
        Me.RandomPicMvmnts1.Text = "Random Select"
        Me.ToolTip1.SetToolTip(Me.RandomPicMvmnts1, "Selecciones al azar.")
        Me.RandomPicMvmnts1.UseVisualStyleBackColor = True
        '
        'EraseAllPicBxs
        '
        Me.EraseAllPicBxs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllPicBxs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllPicBxs.FlatAppearance.BorderSize = 0
        Me.EraseAllPicBxs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllPicBxs.Image = My.Resources.Resources.hand_point
        Me.EraseAllPicBxs.Location = New System.Drawing.Point(641, 9)
        Me.EraseAllPicBxs.Name = "EraseAllPicBxs"
        Me.EraseAllPicBxs.Size = New System.Drawing.Size(15, 15)
        Me.EraseAllPicBxs.TabIndex = 1641
        Me.ToolTip1.SetToolTip(Me.EraseAllPicBxs, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Control Para Remover todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las S" & _
                "elecciones.")
        Me.EraseAllPicBxs.UseVisualStyleBackColor = True
        '
        'PicListRepeat1
        '
        Me.PicListRepeat1.AutoSize = True
        Me.PicListRepeat1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicListRepeat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListRepeat1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListRepeat1.Location = New System.Drawing.Point(512, 9)
        Me.PicListRepeat1.Name = "PicListRepeat1"
        Me.PicListRepeat1.Size = New System.Drawing.Size(112, 17)
        Me.PicListRepeat1.TabIndex = 1594
        Me.PicListRepeat1.Text = "Repeat all Pictures"
        Me.ToolTip1.SetToolTip(Me.PicListRepeat1, "Repetir todas las Fotos.")
        Me.PicListRepeat1.UseVisualStyleBackColor = True
        '
        'ActivarSelectores1
        '
        Me.ActivarSelectores1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActivarSelectores1.AutoSize = True
        Me.ActivarSelectores1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivarSelectores1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarSelectores1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarSelectores1.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActivarSelectores1.Location = New System.Drawing.Point(6, 9)
        Me.ActivarSelectores1.Name = "ActivarSelectores1"
        Me.ActivarSelectores1.Size = New System.Drawing.Size(107, 17)
        Me.ActivarSelectores1.TabIndex = 1593
        Me.ActivarSelectores1.Text = "Activate Selectors"
        Me.ToolTip1.SetToolTip(Me.ActivarSelectores1, "Activar Selectores.")
        Me.ActivarSelectores1.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.CloseWPTPnlMnu5a)
        Me.TabPage1.Controls.Add(Me.Label1247)
        Me.TabPage1.Controls.Add(Me.TimesMoved8)
        Me.TabPage1.Controls.Add(Me.Label1249)
        Me.TabPage1.Controls.Add(Me.TimesMoved7)
        Me.TabPage1.Controls.Add(Me.Label1251)
    End Sub

End Class
