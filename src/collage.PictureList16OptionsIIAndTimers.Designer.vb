Partial Class collage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(collage))
        '
        'PicSelSubtr15
        '
        Me.PicSelSubtr15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr15.Image = My.Resources.Resources.minus
        Me.PicSelSubtr15.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr15.Name = "PicSelSubtr15"
        Me.PicSelSubtr15.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr15.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr15, "Remover selección.")
        Me.PicSelSubtr15.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(121, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label7.Location = New System.Drawing.Point(633, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Save List"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(713, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 1628
        Me.Label8.Text = "Load List"
        '
        'PicListFont15
        '
        Me.PicListFont15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont15.FlatAppearance.BorderSize = 0
        Me.PicListFont15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont15.Image = My.Resources.Resources.font
        Me.PicListFont15.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont15.Name = "PicListFont15"
        Me.PicListFont15.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont15.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.PicListFont15, "Tamaño y estilo de la letra.")
        Me.PicListFont15.UseVisualStyleBackColor = True
        '
        'PicChngeSel15
        '
        Me.PicChngeSel15.AutoSize = True
        Me.PicChngeSel15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel15.Enabled = False
        Me.PicChngeSel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel15.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel15.Name = "PicChngeSel15"
        Me.PicChngeSel15.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel15.TabIndex = 29
        Me.PicChngeSel15.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.PicChngeSel15, "Seleccionar.")
        Me.PicChngeSel15.UseVisualStyleBackColor = True
        '
        'PicListTime15
        '
        Me.PicListTime15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime15.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime15.MaxLength = 4
        Me.PicListTime15.Name = "PicListTime15"
        Me.PicListTime15.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime15.TabIndex = 95
        Me.PicListTime15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime15, "Sequencia de tiempo.")
        '
        'PicSeladd15
        '
        Me.PicSeladd15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd15.FlatAppearance.BorderSize = 0
        Me.PicSeladd15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd15.Image = My.Resources.Resources.add
        Me.PicSeladd15.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd15.Name = "PicSeladd15"
        Me.PicSeladd15.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd15.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.PicSeladd15, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fot" & _
                "ografía 7.")
        Me.PicSeladd15.UseVisualStyleBackColor = True
        '
        'savePiclist15
        '
        Me.savePiclist15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist15.FlatAppearance.BorderSize = 0
        Me.savePiclist15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist15.Image = My.Resources.Resources.page_save
        Me.savePiclist15.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist15.Name = "savePiclist15"
        Me.savePiclist15.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist15.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.savePiclist15, "Guardar el listado de selecciones.")
        Me.savePiclist15.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty15
        '
        Me.PiclistboxLbQty15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty15.AutoSize = True
        Me.PiclistboxLbQty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty15.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty15.Name = "PiclistboxLbQty15"
        Me.PiclistboxLbQty15.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty15.TabIndex = 108
        Me.PiclistboxLbQty15.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty15, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Cantidad de Selecciones.")
        '
        'playergrpcontrls
        '
        Me.playergrpcontrls.Controls.Add(Me.PictureListBox16)
        Me.playergrpcontrls.Controls.Add(Me.PicReduc16)
        Me.playergrpcontrls.Controls.Add(Me.PicBoxNormal16)
        Me.playergrpcontrls.Controls.Add(Me.SavedPicList16)
        Me.playergrpcontrls.Controls.Add(Me.PicChngeSel16)
        Me.playergrpcontrls.Controls.Add(Me.PicListTime16)
        Me.playergrpcontrls.Controls.Add(Me.PicSeladd16)
        Me.playergrpcontrls.Controls.Add(Me.PicSelSubtr16)
        Me.playergrpcontrls.Controls.Add(Me.PiclistboxLbQty16)
        Me.playergrpcontrls.Controls.Add(Me.Label15)
        Me.playergrpcontrls.Controls.Add(Me.PicListFont16)
        Me.playergrpcontrls.Controls.Add(Me.savePiclist16)
        Me.playergrpcontrls.Controls.Add(Me.Label46)
        Me.playergrpcontrls.Controls.Add(Me.Label29)
        Me.playergrpcontrls.Controls.Add(Me.Label47)
        Me.playergrpcontrls.Controls.Add(Me.Label42)
        Me.playergrpcontrls.Controls.Add(Me.Label40)
        Me.playergrpcontrls.Controls.Add(Me.Label767)
        Me.playergrpcontrls.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.playergrpcontrls.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playergrpcontrls.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls.Location = New System.Drawing.Point(10, 491)
        Me.playergrpcontrls.Name = "playergrpcontrls"
        Me.playergrpcontrls.Size = New System.Drawing.Size(832, 64)
        Me.playergrpcontrls.TabIndex = 1650
        Me.playergrpcontrls.TabStop = False
        Me.ToolTip2.SetToolTip(Me.playergrpcontrls, "Picture options  for Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Opciones de fotografias para el Cuadro 8.")
        '
        'PictureListBox16
        '
        Me.PictureListBox16.AllowDrop = True
        Me.PictureListBox16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox16.FormattingEnabled = True
        Me.PictureListBox16.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox16.Name = "PictureListBox16"
        Me.PictureListBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox16.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox16.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.PictureListBox16, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografia" & _
                "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed" & _
                " on Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotogr" & _
                "afía 8.")
        '
        'PicReduc16
        '
        Me.PicReduc16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc16.FlatAppearance.BorderSize = 0
        Me.PicReduc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc16.Image = My.Resources.Resources.arrow_left
        Me.PicReduc16.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc16.Name = "PicReduc16"
        Me.PicReduc16.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc16.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.PicReduc16, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los C" & _
                "uadros de las Fotografías.")
        Me.PicReduc16.UseVisualStyleBackColor = True
        '
        'PicBoxNormal16
        '
        Me.PicBoxNormal16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal16.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal16.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal16.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal16.Name = "PicBoxNormal16"
        Me.PicBoxNormal16.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal16.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal16, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cua" & _
                "dros de las Fotografías.")
        Me.PicBoxNormal16.UseVisualStyleBackColor = True
        Me.PicBoxNormal16.Visible = False
        '
        'SavedPicList16
        '
        Me.SavedPicList16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList16.FlatAppearance.BorderSize = 0
        Me.SavedPicList16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList16.Image = My.Resources.Resources.add
        Me.SavedPicList16.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList16.Name = "SavedPicList16"
        Me.SavedPicList16.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList16.TabIndex = 1649
        Me.ToolTip1.SetToolTip(Me.SavedPicList16, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList16.UseVisualStyleBackColor = True
        '
        'PicChngeSel16
        '
        Me.PicChngeSel16.AutoSize = True
        Me.PicChngeSel16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel16.Enabled = False
        Me.PicChngeSel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel16.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel16.Name = "PicChngeSel16"
        Me.PicChngeSel16.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel16.TabIndex = 30
        Me.PicChngeSel16.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.PicChngeSel16, "Seleccionar.")
        Me.PicChngeSel16.UseVisualStyleBackColor = True
        '
        'PicListTime16
        '
        Me.PicListTime16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime16.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime16.MaxLength = 4
        Me.PicListTime16.Name = "PicListTime16"
        Me.PicListTime16.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime16.TabIndex = 96
        Me.PicListTime16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime16, "Sequencia de tiempo.")
        '
        'PicSeladd16
        '
        Me.PicSeladd16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd16.FlatAppearance.BorderSize = 0
        Me.PicSeladd16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd16.Image = My.Resources.Resources.add
        Me.PicSeladd16.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd16.Name = "PicSeladd16"
        Me.PicSeladd16.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd16.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.PicSeladd16, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View" & _
                "ed on Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fot" & _
                "ografía 8.")
        Me.PicSeladd16.UseVisualStyleBackColor = True
        '
        'PicSelSubtr16
        '
        Me.PicSelSubtr16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr16.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr16.Image = My.Resources.Resources.minus
        Me.PicSelSubtr16.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr16.Name = "PicSelSubtr16"
        Me.PicSelSubtr16.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr16.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr16, "Remover selección.")
        Me.PicSelSubtr16.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty16
        '
        Me.PiclistboxLbQty16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty16.AutoSize = True
        Me.PiclistboxLbQty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty16.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty16.Name = "PiclistboxLbQty16"
        Me.PiclistboxLbQty16.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty16.TabIndex = 109
        Me.PiclistboxLbQty16.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty16, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Cantidad de Selecciones.")
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(43, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 1610
        Me.Label15.Text = "Timing"
        '
        'PicListFont16
        '
        Me.PicListFont16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont16.FlatAppearance.BorderSize = 0
        Me.PicListFont16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont16.Image = My.Resources.Resources.font
        Me.PicListFont16.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont16.Name = "PicListFont16"
        Me.PicListFont16.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont16.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.PicListFont16, "Tamaño y estilo de la letra.")
        Me.PicListFont16.UseVisualStyleBackColor = True
        '
        'savePiclist16
        '
        Me.savePiclist16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist16.FlatAppearance.BorderSize = 0
        Me.savePiclist16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist16.Image = My.Resources.Resources.page_save
        Me.savePiclist16.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist16.Name = "savePiclist16"
        Me.savePiclist16.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist16.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.savePiclist16, "Guardar el listado de selecciones.")
        Me.savePiclist16.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label46.AutoSize = True
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label46.Location = New System.Drawing.Point(633, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 97
        Me.Label46.Text = "Add"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label29.Location = New System.Drawing.Point(713, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 13)
        Me.Label29.TabIndex = 1596
        Me.Label29.Text = "Remove"
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(556, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(0, 13)
        Me.Label47.TabIndex = 98
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(121, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 13)
        Me.Label42.TabIndex = 86
        Me.Label42.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label40.AutoSize = True
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label40.Location = New System.Drawing.Point(633, 39)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 13)
        Me.Label40.TabIndex = 67
        Me.Label40.Text = "Save List"
        '
        'Label767
        '
        Me.Label767.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label767.AutoSize = True
        Me.Label767.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label767.Location = New System.Drawing.Point(713, 41)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(49, 13)
        Me.Label767.TabIndex = 1628
        Me.Label767.Text = "Load List"
        '
        'TabControl11
        '
        Me.TabControl11.Controls.Add(Me.TabPage43)
        Me.TabControl11.Controls.Add(Me.TabPage2)
        Me.TabControl11.Location = New System.Drawing.Point(10, 563)
        Me.TabControl11.Name = "TabControl11"
        Me.TabControl11.SelectedIndex = 0
        Me.TabControl11.Size = New System.Drawing.Size(832, 59)
        Me.TabControl11.TabIndex = 1649
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.Black
        Me.TabPage43.Controls.Add(Me.CollagWithTimChk)
        Me.TabPage43.Controls.Add(Me.ActvCollageChk)
        Me.TabPage43.Controls.Add(Me.ExtpClose)
        Me.TabPage43.Controls.Add(Me.RandomPicMvmnts2)
        Me.TabPage43.Controls.Add(Me.Label891)
        Me.TabPage43.Controls.Add(Me.EraseAllPicBxs2)
        Me.TabPage43.Controls.Add(Me.PicListRepeat2)
        Me.TabPage43.Controls.Add(Me.ActivarSelectores)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(824, 33)
        Me.TabPage43.TabIndex = 0
        Me.TabPage43.Text = "Pictures Options II - Opciones en Fotografias II"
        '
        'CollagWithTimChk
        '
        Me.CollagWithTimChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CollagWithTimChk.AutoSize = True
        Me.CollagWithTimChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CollagWithTimChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagWithTimChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollagWithTimChk.ForeColor = System.Drawing.Color.PeachPuff
        Me.CollagWithTimChk.Location = New System.Drawing.Point(236, 9)
        Me.CollagWithTimChk.Name = "CollagWithTimChk"
        Me.CollagWithTimChk.Size = New System.Drawing.Size(143, 17)
        Me.CollagWithTimChk.TabIndex = 1651
        Me.CollagWithTimChk.Text = "Automatic Frame Resizing"
        Me.ToolTip1.SetToolTip(Me.CollagWithTimChk, "Con Sequencia de Tiempo.")
        Me.CollagWithTimChk.UseVisualStyleBackColor = True
        '
        'ActvCollageChk
        '
        Me.ActvCollageChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActvCollageChk.AutoSize = True
        Me.ActvCollageChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActvCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvCollageChk.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActvCollageChk.Location = New System.Drawing.Point(138, 9)
        Me.ActvCollageChk.Name = "ActvCollageChk"
        Me.ActvCollageChk.Size = New System.Drawing.Size(78, 17)
        Me.ActvCollageChk.TabIndex = 1650
        Me.ActvCollageChk.Text = "Activate Set"
        Me.ToolTip1.SetToolTip(Me.ActvCollageChk, "Activar Grupo.")
        Me.ActvCollageChk.UseVisualStyleBackColor = True
        '
        'ExtpClose
        '
        Me.ExtpClose.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose.Image = My.Resources.Resources.power_off
        Me.ExtpClose.Location = New System.Drawing.Point(803, 9)
        Me.ExtpClose.Name = "ExtpClose"
        Me.ExtpClose.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose.TabIndex = 1649
        Me.ExtpClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ExtpClose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'RandomPicMvmnts2
        '
        Me.RandomPicMvmnts2.AutoSize = True
        Me.RandomPicMvmnts2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RandomPicMvmnts2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicMvmnts2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicMvmnts2.ForeColor = System.Drawing.Color.White
        Me.RandomPicMvmnts2.Location = New System.Drawing.Point(401, 9)
        Me.RandomPicMvmnts2.Name = "RandomPicMvmnts2"
        Me.RandomPicMvmnts2.Size = New System.Drawing.Size(93, 17)
        Me.RandomPicMvmnts2.TabIndex = 1609
        Me.RandomPicMvmnts2.Text = "Random Select"
        Me.ToolTip1.SetToolTip(Me.RandomPicMvmnts2, "Selecciones al azar.")
        Me.RandomPicMvmnts2.UseVisualStyleBackColor = True
        '
        'Label891
        '
        Me.Label891.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label891.AutoSize = True
        Me.Label891.BackColor = System.Drawing.Color.Transparent
        Me.Label891.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label891.ForeColor = System.Drawing.Color.White
        Me.Label891.Location = New System.Drawing.Point(661, 11)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(109, 13)
        Me.Label891.TabIndex = 1646
        Me.Label891.Text = "Remove All Selections"
        '
        'EraseAllPicBxs2
        '
        Me.EraseAllPicBxs2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllPicBxs2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllPicBxs2.FlatAppearance.BorderSize = 0
        Me.EraseAllPicBxs2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllPicBxs2.Image = My.Resources.Resources.hand_point
        Me.EraseAllPicBxs2.Location = New System.Drawing.Point(641, 6)
        Me.EraseAllPicBxs2.Name = "EraseAllPicBxs2"
        Me.EraseAllPicBxs2.Size = New System.Drawing.Size(18, 18)
        Me.EraseAllPicBxs2.TabIndex = 1645
        Me.ToolTip1.SetToolTip(Me.EraseAllPicBxs2, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Seleccionar Control Para Remover todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Selecciones.")
        Me.EraseAllPicBxs2.UseVisualStyleBackColor = True
        '
        'PicListRepeat2
        '
        Me.PicListRepeat2.AutoSize = True
        Me.PicListRepeat2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicListRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListRepeat2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListRepeat2.ForeColor = System.Drawing.Color.White
        Me.PicListRepeat2.Location = New System.Drawing.Point(512, 9)
        Me.PicListRepeat2.Name = "PicListRepeat2"
        Me.PicListRepeat2.Size = New System.Drawing.Size(112, 17)
        Me.PicListRepeat2.TabIndex = 1608
        Me.PicListRepeat2.Text = "Repeat All Pictures"
        Me.ToolTip1.SetToolTip(Me.PicListRepeat2, "Repetir todas las Fotos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicListRepeat2.UseVisualStyleBackColor = True
        '
        'ActivarSelectores
        '
        Me.ActivarSelectores.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActivarSelectores.AutoSize = True
        Me.ActivarSelectores.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivarSelectores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarSelectores.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarSelectores.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActivarSelectores.Location = New System.Drawing.Point(6, 9)
        Me.ActivarSelectores.Name = "ActivarSelectores"
        Me.ActivarSelectores.Size = New System.Drawing.Size(107, 17)
        Me.ActivarSelectores.TabIndex = 1607
        Me.ActivarSelectores.Text = "Activate Selectors"
        Me.ToolTip1.SetToolTip(Me.ActivarSelectores, "Activar Selectores.")
        Me.ActivarSelectores.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.ExtpClose6)
        Me.TabPage2.Controls.Add(Me.Label1242)
        Me.TabPage2.Controls.Add(Me.TimesMovedb8)
        Me.TabPage2.Controls.Add(Me.Label1246)
        Me.TabPage2.Controls.Add(Me.TimesMovedb7)
        Me.TabPage2.Controls.Add(Me.Label1250)
        Me.TabPage2.Controls.Add(Me.TimesMovedb6)
        Me.TabPage2.Controls.Add(Me.Label1254)
        Me.TabPage2.Controls.Add(Me.TimesMovedb5)
        Me.TabPage2.Controls.Add(Me.Label1256)
        Me.TabPage2.Controls.Add(Me.TimesMovedb4)
        Me.TabPage2.Controls.Add(Me.Label1258)
        Me.TabPage2.Controls.Add(Me.TimesMovedb3)
        Me.TabPage2.Controls.Add(Me.Label1260)
        Me.TabPage2.Controls.Add(Me.TimesMovedb2)
        Me.TabPage2.Controls.Add(Me.Label1262)
        Me.TabPage2.Controls.Add(Me.TimesMovedb1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(824, 33)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Picture Statistics"
        '
        'ExtpClose6
        '
        Me.ExtpClose6.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose6.Image = My.Resources.Resources.power_off
        Me.ExtpClose6.Location = New System.Drawing.Point(803, 9)
        Me.ExtpClose6.Name = "ExtpClose6"
        Me.ExtpClose6.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose6.TabIndex = 1717
        Me.ExtpClose6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ExtpClose6, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'Label1242
        '
        Me.Label1242.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1242.AutoSize = True
        Me.Label1242.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1242.ForeColor = System.Drawing.Color.White
        Me.Label1242.Location = New System.Drawing.Point(627, 18)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(48, 13)
        Me.Label1242.TabIndex = 1716
        Me.Label1242.Text = "Frame 8:"
        '
        'TimesMovedb8
        '
        Me.TimesMovedb8.AutoSize = True
        Me.TimesMovedb8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb8.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb8.Location = New System.Drawing.Point(681, 19)
        Me.TimesMovedb8.Name = "TimesMovedb8"
        Me.TimesMovedb8.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb8.TabIndex = 1715
        Me.TimesMovedb8.Text = "0"
        Me.TimesMovedb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb8, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1246
        '
        Me.Label1246.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1246.AutoSize = True
        Me.Label1246.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1246.ForeColor = System.Drawing.Color.White
        Me.Label1246.Location = New System.Drawing.Point(627, 4)
        Me.Label1246.Name = "Label1246"
        Me.Label1246.Size = New System.Drawing.Size(48, 13)
        Me.Label1246.TabIndex = 1714
        Me.Label1246.Text = "Frame 7:"
        '
        'TimesMovedb7
        '
        Me.TimesMovedb7.AutoSize = True
        Me.TimesMovedb7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb7.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb7.Location = New System.Drawing.Point(681, 5)
        Me.TimesMovedb7.Name = "TimesMovedb7"
        Me.TimesMovedb7.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb7.TabIndex = 1713
        Me.TimesMovedb7.Text = "0"
        Me.TimesMovedb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb7, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1250
        '
        Me.Label1250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1250.AutoSize = True
        Me.Label1250.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1250.ForeColor = System.Drawing.Color.White
        Me.Label1250.Location = New System.Drawing.Point(428, 18)
        Me.Label1250.Name = "Label1250"
        Me.Label1250.Size = New System.Drawing.Size(48, 13)
        Me.Label1250.TabIndex = 1712
        Me.Label1250.Text = "Frame 6:"
        '
        'TimesMovedb6
        '
        Me.TimesMovedb6.AutoSize = True
        Me.TimesMovedb6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb6.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb6.Location = New System.Drawing.Point(482, 19)
        Me.TimesMovedb6.Name = "TimesMovedb6"
        Me.TimesMovedb6.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb6.TabIndex = 1711
        Me.TimesMovedb6.Text = "0"
        Me.TimesMovedb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb6, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1254
        '
        Me.Label1254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1254.AutoSize = True
        Me.Label1254.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1254.ForeColor = System.Drawing.Color.White
        Me.Label1254.Location = New System.Drawing.Point(428, 3)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(48, 13)
        Me.Label1254.TabIndex = 1710
        Me.Label1254.Text = "Frame 5:"
        '
        'TimesMovedb5
        '
        Me.TimesMovedb5.AutoSize = True
        Me.TimesMovedb5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb5.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb5.Location = New System.Drawing.Point(482, 4)
        Me.TimesMovedb5.Name = "TimesMovedb5"
        Me.TimesMovedb5.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb5.TabIndex = 1709
        Me.TimesMovedb5.Text = "0"
        Me.TimesMovedb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb5, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1256
        '
        Me.Label1256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1256.AutoSize = True
        Me.Label1256.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1256.ForeColor = System.Drawing.Color.White
        Me.Label1256.Location = New System.Drawing.Point(225, 18)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(48, 13)
        Me.Label1256.TabIndex = 1708
        Me.Label1256.Text = "Frame 4:"
        '
        'TimesMovedb4
        '
        Me.TimesMovedb4.AutoSize = True
        Me.TimesMovedb4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb4.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb4.Location = New System.Drawing.Point(279, 19)
        Me.TimesMovedb4.Name = "TimesMovedb4"
        Me.TimesMovedb4.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb4.TabIndex = 1707
        Me.TimesMovedb4.Text = "0"
        Me.TimesMovedb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb4, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1258
        '
        Me.Label1258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1258.ForeColor = System.Drawing.Color.White
        Me.Label1258.Location = New System.Drawing.Point(225, 4)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(48, 13)
        Me.Label1258.TabIndex = 1706
        Me.Label1258.Text = "Frame 3:"
        '
        'TimesMovedb3
        '
        Me.TimesMovedb3.AutoSize = True
        Me.TimesMovedb3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb3.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb3.Location = New System.Drawing.Point(279, 5)
        Me.TimesMovedb3.Name = "TimesMovedb3"
        Me.TimesMovedb3.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb3.TabIndex = 1705
        Me.TimesMovedb3.Text = "0"
        Me.TimesMovedb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb3, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1260
        '
        Me.Label1260.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1260.AutoSize = True
        Me.Label1260.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1260.ForeColor = System.Drawing.Color.White
        Me.Label1260.Location = New System.Drawing.Point(23, 18)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(48, 13)
        Me.Label1260.TabIndex = 1704
        Me.Label1260.Text = "Frame 2:"
        '
        'TimesMovedb2
        '
        Me.TimesMovedb2.AutoSize = True
        Me.TimesMovedb2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb2.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb2.Location = New System.Drawing.Point(77, 19)
        Me.TimesMovedb2.Name = "TimesMovedb2"
        Me.TimesMovedb2.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb2.TabIndex = 1703
        Me.TimesMovedb2.Text = "0"
        Me.TimesMovedb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb2, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1262
        '
        Me.Label1262.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1262.AutoSize = True
        Me.Label1262.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1262.ForeColor = System.Drawing.Color.White
        Me.Label1262.Location = New System.Drawing.Point(23, 3)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(48, 13)
        Me.Label1262.TabIndex = 1702
        Me.Label1262.Text = "Frame 1:"
        '
        'TimesMovedb1
        '
        Me.TimesMovedb1.AutoSize = True
        Me.TimesMovedb1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesMovedb1.ForeColor = System.Drawing.Color.White
        Me.TimesMovedb1.Location = New System.Drawing.Point(77, 4)
        Me.TimesMovedb1.Name = "TimesMovedb1"
        Me.TimesMovedb1.Size = New System.Drawing.Size(10, 11)
        Me.TimesMovedb1.TabIndex = 1701
        Me.TimesMovedb1.Text = "0"
        Me.TimesMovedb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesMovedb1, "Number of pictures displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Timer197
        '
        Me.Timer197.Interval = 1000
        '
        'Timer198
        '
        Me.Timer198.Interval = 1000
        '
        'Timer199
        '
        Me.Timer199.Interval = 1000
        '
        'Timer200
        '
        Me.Timer200.Interval = 1000
        '
        'Timer201
        '
        Me.Timer201.Interval = 1000
        '
        'Timer202
        '
        Me.Timer202.Interval = 1000
        '
        'Timer203
        '
        Me.Timer203.Interval = 1000
        '
        'Timer204
        '
        Me.Timer204.Interval = 1000
        '
        'Timer315
        '
        Me.Timer315.Interval = 1000
        '
        'Timer316
        '
        Me.Timer316.Interval = 1000
        '
        'Timer317
        '
        Me.Timer317.Interval = 1000
        '
        'Timer318
        '
        Me.Timer318.Interval = 1000
        '
        'Timer319
        '
        Me.Timer319.Interval = 1000
        '
        'Timer320
        '
        Me.Timer320.Interval = 1000
        '
        'Timer321
        '
        Me.Timer321.Interval = 1000
        '
        'Timer322
        '
        Me.Timer322.Interval = 1000
        '
        'Timer188
        '
        Me.Timer188.Interval = 1000
        '
        'Timer189
        '
        Me.Timer189.Interval = 1000
        '
        'Timer190
        '
        Me.Timer190.Interval = 1000
        '
        'Timer191
        '
        Me.Timer191.Interval = 1000
        '
        'Timer192
        '
        Me.Timer192.Interval = 1000
        '
        'Timer193
        '
        Me.Timer193.Interval = 1000
        '
        'Timer194
        '
        Me.Timer194.Interval = 1000
        '
        'Timer195
        '
        Me.Timer195.Interval = 1000
        '
        'SaveFileDialog18
        '
        Me.SaveFileDialog18.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog18.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog19
        '
        Me.SaveFileDialog19.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog19.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog20
        '
        Me.SaveFileDialog20.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog20.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog21
        '
        Me.SaveFileDialog21.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog21.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog22
        '
        Me.SaveFileDialog22.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog22.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog23
        '
        Me.SaveFileDialog23.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog23.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog24
        '
        Me.SaveFileDialog24.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog24.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog25
        '
        Me.SaveFileDialog25.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog25.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog10
        '
        Me.SaveFileDialog10.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog10.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog11
        '
        Me.SaveFileDialog11.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog11.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog12
        '
        Me.SaveFileDialog12.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog12.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog13
        '
        Me.SaveFileDialog13.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog13.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog14
        '
        Me.SaveFileDialog14.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog14.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog15
        '
        Me.SaveFileDialog15.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog15.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog16
        '
        Me.SaveFileDialog16.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog16.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog17
        '
        Me.SaveFileDialog17.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog17.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog26
        '
        Me.SaveFileDialog26.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog26.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog27
        '
        Me.SaveFileDialog27.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog27.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog3.Title = "Save List / Guardar Listado"
        '
        'OpenFileDialog30
        '
        Me.OpenFileDialog30.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog30.Multiselect = True
        Me.OpenFileDialog30.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog31
        '
        Me.OpenFileDialog31.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog31.Multiselect = True
        Me.OpenFileDialog31.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog45
        '
        Me.OpenFileDialog45.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog45.Multiselect = True
        Me.OpenFileDialog45.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog32
        '
        Me.OpenFileDialog32.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog32.Multiselect = True
        Me.OpenFileDialog32.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog33
        '
        Me.OpenFileDialog33.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog33.Multiselect = True
        Me.OpenFileDialog33.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog34
        '
        Me.OpenFileDialog34.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog34.Multiselect = True
        Me.OpenFileDialog34.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog35
        '
        Me.OpenFileDialog35.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog35.Multiselect = True
        Me.OpenFileDialog35.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog36
        '
        Me.OpenFileDialog36.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog36.Multiselect = True
        Me.OpenFileDialog36.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog37
        '
        Me.OpenFileDialog37.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog37.Multiselect = True
        Me.OpenFileDialog37.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog38
        '
        Me.OpenFileDialog38.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog38.Multiselect = True
        Me.OpenFileDialog38.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog39
        '
        Me.OpenFileDialog39.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog39.Multiselect = True
        Me.OpenFileDialog39.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog40
        '
        Me.OpenFileDialog40.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog40.Multiselect = True
        Me.OpenFileDialog40.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog41
        '
        Me.OpenFileDialog41.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog41.Multiselect = True
        Me.OpenFileDialog41.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog42
        '
        Me.OpenFileDialog42.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog42.Multiselect = True
        Me.OpenFileDialog42.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog43
        '
        Me.OpenFileDialog43.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog43.Multiselect = True
        Me.OpenFileDialog43.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog44
        '
        Me.OpenFileDialog44.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog44.Multiselect = True
        Me.OpenFileDialog44.Title = "Load List / Cargar Listado"
        '
        'Timer323
        '
        Me.Timer323.Interval = 1000
        '
        'Timer324
        '
        Me.Timer324.Interval = 1000
        '
        'Timer325
        '
        Me.Timer325.Interval = 1000
        '
        'Timer326
        '
        Me.Timer326.Interval = 1000
        '
        'Timer327
        '
        Me.Timer327.Interval = 1000
        '
        'Timer328
        '
        Me.Timer328.Interval = 1000
        '
        'Timer329
        '
        Me.Timer329.Interval = 1000
        '
        'Timer330
        '
        Me.Timer330.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 600
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'collage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 664)
        Me.Controls.Add(Me.ConfigPanel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "collage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "C O L L A G E  N E W S"
        Me.ToolTip1.SetToolTip(Me, "Double Click to access the Configuration Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer 2 clics para acc" & _
                "esar el Menú de Configuración.")
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigPanel.ResumeLayout(False)
        Me.TabControl8b.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        CType(Me.WebPiclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CloseWPTPnlMnu5a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.playergrpcontrls.ResumeLayout(False)
        Me.playergrpcontrls.PerformLayout()
        Me.TabControl11.ResumeLayout(False)
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        CType(Me.ExtpClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ExtpClose6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
