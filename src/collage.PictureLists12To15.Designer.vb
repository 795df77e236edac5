Partial Class collage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 67
        Me.Label41.Text = "Save List"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label43.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(713, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 1628
        Me.Label43.Text = "Load List"
        '
        'PicSeladd11
        '
        Me.PicSeladd11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd11.FlatAppearance.BorderSize = 0
        Me.PicSeladd11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd11.Image = My.Resources.Resources.add
        Me.PicSeladd11.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd11.Name = "PicSeladd11"
        Me.PicSeladd11.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd11.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.PicSeladd11, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on " & _
                "Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 3.")
        Me.PicSeladd11.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty11
        '
        Me.PiclistboxLbQty11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty11.AutoSize = True
        Me.PiclistboxLbQty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty11.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty11.Name = "PiclistboxLbQty11"
        Me.PiclistboxLbQty11.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty11.TabIndex = 104
        Me.PiclistboxLbQty11.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty11, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can" & _
                "tidad de Selecciones.")
        '
        'savePiclist11
        '
        Me.savePiclist11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist11.FlatAppearance.BorderSize = 0
        Me.savePiclist11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savePiclist11.Image = My.Resources.Resources.page_save
        Me.savePiclist11.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist11.Name = "savePiclist11"
        Me.savePiclist11.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist11.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.savePiclist11, "Guardar el listado de selecciones.")
        Me.savePiclist11.UseVisualStyleBackColor = True
        '
        'PicListFont11
        '
        Me.PicListFont11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont11.FlatAppearance.BorderSize = 0
        Me.PicListFont11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont11.Image = My.Resources.Resources.font
        Me.PicListFont11.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont11.Name = "PicListFont11"
        Me.PicListFont11.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont11.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.PicListFont11, "Tamaño y estilo de la letra.")
        Me.PicListFont11.UseVisualStyleBackColor = True
        '
        'PicListTime11
        '
        Me.PicListTime11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime11.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime11.MaxLength = 4
        Me.PicListTime11.Name = "PicListTime11"
        Me.PicListTime11.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime11.TabIndex = 91
        Me.PicListTime11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime11, "Sequencia de tiempo.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureListBox12)
        Me.GroupBox4.Controls.Add(Me.PicReduc12)
        Me.GroupBox4.Controls.Add(Me.PicBoxNormal12)
        Me.GroupBox4.Controls.Add(Me.SavedPicList12)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.PicSelSubtr12)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.PicChngeSel12)
        Me.GroupBox4.Controls.Add(Me.PicListTime12)
        Me.GroupBox4.Controls.Add(Me.PicListFont12)
        Me.GroupBox4.Controls.Add(Me.PiclistboxLbQty12)
        Me.GroupBox4.Controls.Add(Me.PicSeladd12)
        Me.GroupBox4.Controls.Add(Me.savePiclist12)
        Me.GroupBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(10, 211)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox4.TabIndex = 1654
        Me.GroupBox4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox4, "Picture options  for Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Op" & _
                "ciones de fotografias para el Cuadro 4.")
        '
        'PictureListBox12
        '
        Me.PictureListBox12.AllowDrop = True
        Me.PictureListBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox12.FormattingEnabled = True
        Me.PictureListBox12.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox12.Name = "PictureListBox12"
        Me.PictureListBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox12.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox12.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.PictureListBox12, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewe" & _
                "d on Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 4.")
        '
        'PicReduc12
        '
        Me.PicReduc12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc12.FlatAppearance.BorderSize = 0
        Me.PicReduc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc12.Image = My.Resources.Resources.arrow_left
        Me.PicReduc12.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc12.Name = "PicReduc12"
        Me.PicReduc12.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc12.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc12, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc12.UseVisualStyleBackColor = True
        '
        'PicBoxNormal12
        '
        Me.PicBoxNormal12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal12.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal12.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal12.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal12.Name = "PicBoxNormal12"
        Me.PicBoxNormal12.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal12.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal12, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal12.UseVisualStyleBackColor = True
        Me.PicBoxNormal12.Visible = False
        '
        'SavedPicList12
        '
        Me.SavedPicList12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList12.FlatAppearance.BorderSize = 0
        Me.SavedPicList12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList12.Image = My.Resources.Resources.add
        Me.SavedPicList12.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList12.Name = "SavedPicList12"
        Me.SavedPicList12.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList12.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList12, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList12.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(43, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 1610
        Me.Label25.Text = "Timing"
        '
        'PicSelSubtr12
        '
        Me.PicSelSubtr12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr12.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr12.Image = My.Resources.Resources.minus
        Me.PicSelSubtr12.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr12.Name = "PicSelSubtr12"
        Me.PicSelSubtr12.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr12.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr12, "Remover selección.")
        Me.PicSelSubtr12.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label26.Location = New System.Drawing.Point(633, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 13)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "Add"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(713, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 1596
        Me.Label27.Text = "Remove"
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(556, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 98
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(121, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 13)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label32.Location = New System.Drawing.Point(633, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "Save List"
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(713, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 1628
        Me.Label33.Text = "Load List"
        '
        'PicChngeSel12
        '
        Me.PicChngeSel12.AutoSize = True
        Me.PicChngeSel12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel12.Enabled = False
        Me.PicChngeSel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel12.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel12.Name = "PicChngeSel12"
        Me.PicChngeSel12.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel12.TabIndex = 26
        Me.PicChngeSel12.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel12, "Seleccionar.")
        Me.PicChngeSel12.UseVisualStyleBackColor = True
        '
        'PicListTime12
        '
        Me.PicListTime12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime12.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime12.MaxLength = 4
        Me.PicListTime12.Name = "PicListTime12"
        Me.PicListTime12.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime12.TabIndex = 92
        Me.PicListTime12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime12, "Sequencia de tiempo.")
        '
        'PicListFont12
        '
        Me.PicListFont12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont12.FlatAppearance.BorderSize = 0
        Me.PicListFont12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont12.Image = My.Resources.Resources.font
        Me.PicListFont12.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont12.Name = "PicListFont12"
        Me.PicListFont12.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont12.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.PicListFont12, "Tamaño y estilo de la letra.")
        Me.PicListFont12.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty12
        '
        Me.PiclistboxLbQty12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty12.AutoSize = True
        Me.PiclistboxLbQty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty12.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty12.Name = "PiclistboxLbQty12"
        Me.PiclistboxLbQty12.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty12.TabIndex = 105
        Me.PiclistboxLbQty12.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty12, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can" & _
                "tidad de Selecciones.")
        '
        'PicSeladd12
        '
        Me.PicSeladd12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd12.FlatAppearance.BorderSize = 0
        Me.PicSeladd12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd12.Image = My.Resources.Resources.add
        Me.PicSeladd12.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd12.Name = "PicSeladd12"
        Me.PicSeladd12.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd12.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.PicSeladd12, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on " & _
                "Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 4.")
        Me.PicSeladd12.UseVisualStyleBackColor = True
        '
        'savePiclist12
        '
        Me.savePiclist12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist12.FlatAppearance.BorderSize = 0
        Me.savePiclist12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist12.Image = My.Resources.Resources.page_save
        Me.savePiclist12.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist12.Name = "savePiclist12"
        Me.savePiclist12.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist12.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.savePiclist12, "Guardar el listado de selecciones.")
        Me.savePiclist12.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureListBox13)
        Me.GroupBox3.Controls.Add(Me.PicReduc13)
        Me.GroupBox3.Controls.Add(Me.PicBoxNormal13)
        Me.GroupBox3.Controls.Add(Me.SavedPicList13)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.PicSelSubtr13)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQty13)
        Me.GroupBox3.Controls.Add(Me.PicListFont13)
        Me.GroupBox3.Controls.Add(Me.PicChngeSel13)
        Me.GroupBox3.Controls.Add(Me.PicListTime13)
        Me.GroupBox3.Controls.Add(Me.PicSeladd13)
        Me.GroupBox3.Controls.Add(Me.savePiclist13)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(10, 281)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox3.TabIndex = 1653
        Me.GroupBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox3, "Picture options  for Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Op" & _
                "ciones de fotografias para el Cuadro 5.")
        '
        'PictureListBox13
        '
        Me.PictureListBox13.AllowDrop = True
        Me.PictureListBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox13.FormattingEnabled = True
        Me.PictureListBox13.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox13.Name = "PictureListBox13"
        Me.PictureListBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox13.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox13.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.PictureListBox13, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewe" & _
                "d on Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 5.")
        '
        'PicReduc13
        '
        Me.PicReduc13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc13.FlatAppearance.BorderSize = 0
        Me.PicReduc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc13.Image = My.Resources.Resources.arrow_left
        Me.PicReduc13.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc13.Name = "PicReduc13"
        Me.PicReduc13.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc13.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc13, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc13.UseVisualStyleBackColor = True
        '
        'PicBoxNormal13
        '
        Me.PicBoxNormal13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal13.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal13.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal13.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal13.Name = "PicBoxNormal13"
        Me.PicBoxNormal13.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal13.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal13, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal13.UseVisualStyleBackColor = True
        Me.PicBoxNormal13.Visible = False
        '
        'SavedPicList13
        '
        Me.SavedPicList13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList13.FlatAppearance.BorderSize = 0
        Me.SavedPicList13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList13.Image = My.Resources.Resources.add
        Me.SavedPicList13.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList13.Name = "SavedPicList13"
        Me.SavedPicList13.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList13.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList13, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList13.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(43, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 1610
        Me.Label18.Text = "Timing"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label19.Location = New System.Drawing.Point(633, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 13)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "Add"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label20.Location = New System.Drawing.Point(713, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 1596
        Me.Label20.Text = "Remove"
        '
        'PicSelSubtr13
        '
        Me.PicSelSubtr13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr13.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr13.Image = My.Resources.Resources.minus
        Me.PicSelSubtr13.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr13.Name = "PicSelSubtr13"
        Me.PicSelSubtr13.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr13.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr13, "Remover selección.")
        Me.PicSelSubtr13.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(556, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 98
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(121, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label23.Location = New System.Drawing.Point(633, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Save List"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label24.Location = New System.Drawing.Point(713, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 1628
        Me.Label24.Text = "Load List"
        '
        'PiclistboxLbQty13
        '
        Me.PiclistboxLbQty13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty13.AutoSize = True
        Me.PiclistboxLbQty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty13.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty13.Name = "PiclistboxLbQty13"
        Me.PiclistboxLbQty13.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty13.TabIndex = 106
        Me.PiclistboxLbQty13.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty13, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can" & _
                "tidad de Selecciones.")
        '
        'PicListFont13
        '
        Me.PicListFont13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont13.FlatAppearance.BorderSize = 0
        Me.PicListFont13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont13.Image = My.Resources.Resources.font
        Me.PicListFont13.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont13.Name = "PicListFont13"
        Me.PicListFont13.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont13.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.PicListFont13, "Tamaño y estilo de la letra.")
        Me.PicListFont13.UseVisualStyleBackColor = True
        '
        'PicChngeSel13
        '
        Me.PicChngeSel13.AutoSize = True
        Me.PicChngeSel13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel13.Enabled = False
        Me.PicChngeSel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel13.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel13.Name = "PicChngeSel13"
        Me.PicChngeSel13.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel13.TabIndex = 27
        Me.PicChngeSel13.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel13, "Seleccionar.")
        Me.PicChngeSel13.UseVisualStyleBackColor = True
        '
        'PicListTime13
        '
        Me.PicListTime13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime13.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime13.MaxLength = 4
        Me.PicListTime13.Name = "PicListTime13"
        Me.PicListTime13.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime13.TabIndex = 93
        Me.PicListTime13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime13, "Sequencia de tiempo.")
        '
        'PicSeladd13
        '
        Me.PicSeladd13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd13.FlatAppearance.BorderSize = 0
        Me.PicSeladd13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd13.Image = My.Resources.Resources.add
        Me.PicSeladd13.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd13.Name = "PicSeladd13"
        Me.PicSeladd13.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd13.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.PicSeladd13, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on " & _
                "Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 5.")
        Me.PicSeladd13.UseVisualStyleBackColor = True
        '
        'savePiclist13
        '
        Me.savePiclist13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist13.FlatAppearance.BorderSize = 0
        Me.savePiclist13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist13.Image = My.Resources.Resources.page_save
        Me.savePiclist13.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist13.Name = "savePiclist13"
        Me.savePiclist13.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist13.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.savePiclist13, "Guardar el listado de selecciones.")
        Me.savePiclist13.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureListBox14)
        Me.GroupBox2.Controls.Add(Me.PicReduc14)
        Me.GroupBox2.Controls.Add(Me.PicBoxNormal14)
        Me.GroupBox2.Controls.Add(Me.SavedPicList14)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.PicSelSubtr14)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.PiclistboxLbQty14)
        Me.GroupBox2.Controls.Add(Me.PicSeladd14)
        Me.GroupBox2.Controls.Add(Me.savePiclist14)
        Me.GroupBox2.Controls.Add(Me.PicListFont14)
        Me.GroupBox2.Controls.Add(Me.PicChngeSel14)
        Me.GroupBox2.Controls.Add(Me.PicListTime14)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(11, 351)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox2.TabIndex = 1652
        Me.GroupBox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox2, "Picture options  for Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Op" & _
                "ciones de fotografias para el Cuadro 6.")
        '
        'PictureListBox14
        '
        Me.PictureListBox14.AllowDrop = True
        Me.PictureListBox14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox14.FormattingEnabled = True
        Me.PictureListBox14.Location = New System.Drawing.Point(175, 15)
        Me.PictureListBox14.Name = "PictureListBox14"
        Me.PictureListBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox14.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox14.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.PictureListBox14, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewe" & _
                "d on Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 6.")
        '
        'PicReduc14
        '
        Me.PicReduc14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc14.FlatAppearance.BorderSize = 0
        Me.PicReduc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc14.Image = My.Resources.Resources.arrow_left
        Me.PicReduc14.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc14.Name = "PicReduc14"
        Me.PicReduc14.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc14.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc14, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc14.UseVisualStyleBackColor = True
        '
        'PicBoxNormal14
        '
        Me.PicBoxNormal14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal14.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal14.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal14.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal14.Name = "PicBoxNormal14"
        Me.PicBoxNormal14.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal14.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal14, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal14.UseVisualStyleBackColor = True
        Me.PicBoxNormal14.Visible = False
        '
        'SavedPicList14
        '
        Me.SavedPicList14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList14.FlatAppearance.BorderSize = 0
        Me.SavedPicList14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList14.Image = My.Resources.Resources.add
        Me.SavedPicList14.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList14.Name = "SavedPicList14"
        Me.SavedPicList14.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList14.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList14, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList14.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(43, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 1610
        Me.Label9.Text = "Timing"
        '
        'PicSelSubtr14
        '
        Me.PicSelSubtr14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr14.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr14.Image = My.Resources.Resources.minus
        Me.PicSelSubtr14.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr14.Name = "PicSelSubtr14"
        Me.PicSelSubtr14.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr14.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr14, "Remover selección.")
        Me.PicSelSubtr14.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label10.Location = New System.Drawing.Point(633, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Add"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label11.Location = New System.Drawing.Point(713, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 1596
        Me.Label11.Text = "Remove"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(556, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 13)
        Me.Label13.TabIndex = 98
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(121, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label16.Location = New System.Drawing.Point(633, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Save List"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label17.Location = New System.Drawing.Point(713, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 13)
        Me.Label17.TabIndex = 1628
        Me.Label17.Text = "Load List"
        '
        'PiclistboxLbQty14
        '
        Me.PiclistboxLbQty14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty14.AutoSize = True
        Me.PiclistboxLbQty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty14.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty14.Name = "PiclistboxLbQty14"
        Me.PiclistboxLbQty14.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty14.TabIndex = 107
        Me.PiclistboxLbQty14.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty14, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can" & _
                "tidad de Selecciones.")
        '
        'PicSeladd14
        '
        Me.PicSeladd14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd14.FlatAppearance.BorderSize = 0
        Me.PicSeladd14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd14.Image = My.Resources.Resources.add
        Me.PicSeladd14.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd14.Name = "PicSeladd14"
        Me.PicSeladd14.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd14.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.PicSeladd14, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on " & _
                "Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 6.")
        Me.PicSeladd14.UseVisualStyleBackColor = True
        '
        'savePiclist14
        '
        Me.savePiclist14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist14.FlatAppearance.BorderSize = 0
        Me.savePiclist14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist14.Image = My.Resources.Resources.page_save
        Me.savePiclist14.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist14.Name = "savePiclist14"
        Me.savePiclist14.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist14.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.savePiclist14, "Guardar el listado de selecciones.")
        Me.savePiclist14.UseVisualStyleBackColor = True
        '
        'PicListFont14
        '
        Me.PicListFont14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont14.FlatAppearance.BorderSize = 0
        Me.PicListFont14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont14.Image = My.Resources.Resources.font
        Me.PicListFont14.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont14.Name = "PicListFont14"
        Me.PicListFont14.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont14.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.PicListFont14, "Tamaño y estilo de la letra.")
        Me.PicListFont14.UseVisualStyleBackColor = True
        '
        'PicChngeSel14
        '
        Me.PicChngeSel14.AutoSize = True
        Me.PicChngeSel14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel14.Enabled = False
        Me.PicChngeSel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel14.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel14.Name = "PicChngeSel14"
        Me.PicChngeSel14.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel14.TabIndex = 28
        Me.PicChngeSel14.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.PicChngeSel14, "Seleccionar.")
        Me.PicChngeSel14.UseVisualStyleBackColor = True
        '
        'PicListTime14
        '
        Me.PicListTime14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime14.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime14.MaxLength = 4
        Me.PicListTime14.Name = "PicListTime14"
        Me.PicListTime14.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime14.TabIndex = 94
        Me.PicListTime14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime14, "Sequencia de tiempo.")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureListBox15)
        Me.GroupBox1.Controls.Add(Me.PicReduc15)
        Me.GroupBox1.Controls.Add(Me.PicBoxNormal15)
        Me.GroupBox1.Controls.Add(Me.SavedPicList15)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PicSelSubtr15)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.PicListFont15)
        Me.GroupBox1.Controls.Add(Me.PicChngeSel15)
        Me.GroupBox1.Controls.Add(Me.PicListTime15)
        Me.GroupBox1.Controls.Add(Me.PicSeladd15)
        Me.GroupBox1.Controls.Add(Me.savePiclist15)
        Me.GroupBox1.Controls.Add(Me.PiclistboxLbQty15)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(11, 421)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox1.TabIndex = 1651
        Me.GroupBox1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox1, "Picture options  for Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Op" & _
                "ciones de fotografias para el Cuadro 7.")
        '
        'PictureListBox15
        '
        Me.PictureListBox15.AllowDrop = True
        Me.PictureListBox15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox15.FormattingEnabled = True
        Me.PictureListBox15.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox15.Name = "PictureListBox15"
        Me.PictureListBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox15.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox15.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.PictureListBox15, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewe" & _
                "d on Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía 7.")
        '
        'PicReduc15
        '
        Me.PicReduc15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc15.FlatAppearance.BorderSize = 0
        Me.PicReduc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc15.Image = My.Resources.Resources.arrow_left
        Me.PicReduc15.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc15.Name = "PicReduc15"
        Me.PicReduc15.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc15.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc15, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc15.UseVisualStyleBackColor = True
        '
        'PicBoxNormal15
        '
        Me.PicBoxNormal15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal15.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal15.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal15.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal15.Name = "PicBoxNormal15"
        Me.PicBoxNormal15.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal15.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal15, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal15.UseVisualStyleBackColor = True
        Me.PicBoxNormal15.Visible = False
        '
        'SavedPicList15
        '
        Me.SavedPicList15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList15.FlatAppearance.BorderSize = 0
        Me.SavedPicList15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList15.Image = My.Resources.Resources.add
        Me.SavedPicList15.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList15.Name = "SavedPicList15"
        Me.SavedPicList15.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList15.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList15, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList15.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(43, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 1610
        Me.Label2.Text = "Timing"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label3.Location = New System.Drawing.Point(633, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Add"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(713, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 1596
        Me.Label4.Text = "Remove"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(556, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 98
        '
        'PicSelSubtr15
        '
        Me.PicSelSubtr15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr15.FlatAppearance.BorderSize = 0
    End Sub
End Class
