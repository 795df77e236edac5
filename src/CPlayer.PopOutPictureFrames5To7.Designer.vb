Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.GroupBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(4, 255)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox14.TabIndex = 1662
        Me.GroupBox14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox14, "Picture Options  for Pop Out Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías p" & _
                "ara el Cuadro Saltante 5.")
        '
        'PicReduc13
        '
        Me.PicReduc13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc13.FlatAppearance.BorderSize = 0
        Me.PicReduc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc13.Image = My.Resources.Resources.arrow_left
        Me.PicReduc13.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc13.Name = "PicReduc13"
        Me.PicReduc13.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc13.TabIndex = 1655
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
        Me.PicBoxNormal13.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal13.Name = "PicBoxNormal13"
        Me.PicBoxNormal13.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal13.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal13, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal13.UseVisualStyleBackColor = True
        Me.PicBoxNormal13.Visible = False
        '
        'PictureListBox13
        '
        Me.PictureListBox13.AllowDrop = True
        Me.PictureListBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox13.FormattingEnabled = True
        Me.PictureListBox13.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox13.Name = "PictureListBox13"
        Me.PictureListBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox13.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox13.TabIndex = 14
        Me.ToolTip2.SetToolTip(Me.PictureListBox13, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 5.")
        '
        'SavedPicList13
        '
        Me.SavedPicList13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList13.FlatAppearance.BorderSize = 0
        Me.SavedPicList13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList13.Image = My.Resources.Resources.application_add
        Me.SavedPicList13.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList13.Name = "SavedPicList13"
        Me.SavedPicList13.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList13.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList13, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList13.UseVisualStyleBackColor = True
        '
        'Label976
        '
        Me.Label976.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label976.AutoSize = True
        Me.Label976.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label976.Location = New System.Drawing.Point(685, 22)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(48, 13)
        Me.Label976.TabIndex = 1650
        Me.Label976.Text = "Save List"
        '
        'Label977
        '
        Me.Label977.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label977.AutoSize = True
        Me.Label977.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label977.ForeColor = System.Drawing.Color.White
        Me.Label977.Location = New System.Drawing.Point(93, 22)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(38, 13)
        Me.Label977.TabIndex = 1610
        Me.Label977.Text = "Timing"
        '
        'Label978
        '
        Me.Label978.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label978.AutoSize = True
        Me.Label978.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label978.Location = New System.Drawing.Point(482, 22)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(25, 13)
        Me.Label978.TabIndex = 97
        Me.Label978.Text = "Add"
        '
        'PicSelSubtr13
        '
        Me.PicSelSubtr13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr13.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr13.Image = My.Resources.Resources.minus
        Me.PicSelSubtr13.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr13.Name = "PicSelSubtr13"
        Me.PicSelSubtr13.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr13.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr13, "Remover Selección.")
        Me.PicSelSubtr13.UseVisualStyleBackColor = True
        '
        'Label979
        '
        Me.Label979.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label979.AutoSize = True
        Me.Label979.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label979.Location = New System.Drawing.Point(533, 22)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(45, 13)
        Me.Label979.TabIndex = 1596
        Me.Label979.Text = "Remove"
        '
        'Label981
        '
        Me.Label981.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label981.AutoSize = True
        Me.Label981.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label981.Location = New System.Drawing.Point(598, 22)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(65, 13)
        Me.Label981.TabIndex = 67
        Me.Label981.Text = "Save Picture"
        '
        'Label982
        '
        Me.Label982.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label982.AutoSize = True
        Me.Label982.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label982.Location = New System.Drawing.Point(754, 22)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(49, 13)
        Me.Label982.TabIndex = 1628
        Me.Label982.Text = "Load List"
        '
        'savePiclist13
        '
        Me.savePiclist13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist13.FlatAppearance.BorderSize = 0
        Me.savePiclist13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist13.Image = My.Resources.Resources.page_save
        Me.savePiclist13.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist13.Name = "savePiclist13"
        Me.savePiclist13.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist13.TabIndex = 64
        Me.ToolTip2.SetToolTip(Me.savePiclist13, "Guardar el listado de selecciones.")
        Me.savePiclist13.UseVisualStyleBackColor = True
        '
        'PicSelSave13
        '
        Me.PicSelSave13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave13.FlatAppearance.BorderSize = 0
        Me.PicSelSave13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave13.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave13.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave13.Name = "PicSelSave13"
        Me.PicSelSave13.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave13.TabIndex = 35
        Me.ToolTip2.SetToolTip(Me.PicSelSave13, "Guardar Selección.")
        Me.PicSelSave13.UseVisualStyleBackColor = True
        '
        'PicSeladd13
        '
        Me.PicSeladd13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd13.FlatAppearance.BorderSize = 0
        Me.PicSeladd13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd13.Image = My.Resources.Resources.add
        Me.PicSeladd13.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd13.Name = "PicSeladd13"
        Me.PicSeladd13.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd13.TabIndex = 51
        Me.ToolTip2.SetToolTip(Me.PicSeladd13, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 5.")
        Me.PicSeladd13.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty13
        '
        Me.PiclistboxLbQty13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty13.AutoSize = True
        Me.PiclistboxLbQty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty13.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty13.Name = "PiclistboxLbQty13"
        Me.PiclistboxLbQty13.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty13.TabIndex = 106
        Me.PiclistboxLbQty13.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty13, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont13
        '
        Me.PicListFont13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont13.FlatAppearance.BorderSize = 0
        Me.PicListFont13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont13.Image = My.Resources.Resources.font
        Me.PicListFont13.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont13.Name = "PicListFont13"
        Me.PicListFont13.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont13.TabIndex = 81
        Me.ToolTip2.SetToolTip(Me.PicListFont13, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont13.UseVisualStyleBackColor = True
        '
        'PicListTime13
        '
        Me.PicListTime13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime13.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime13.MaxLength = 4
        Me.PicListTime13.Name = "PicListTime13"
        Me.PicListTime13.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime13.TabIndex = 93
        Me.PicListTime13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime13, "Sequencia del tiempo.")
        '
        'PicChngeSel13
        '
        Me.PicChngeSel13.AutoSize = True
        Me.PicChngeSel13.Enabled = False
        Me.PicChngeSel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel13.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel13.Name = "PicChngeSel13"
        Me.PicChngeSel13.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel13.TabIndex = 27
        Me.PicChngeSel13.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel13, "Seleccionar.")
        Me.PicChngeSel13.UseVisualStyleBackColor = True
        '
        'Label980
        '
        Me.Label980.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label980.AutoSize = True
        Me.Label980.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label980.Location = New System.Drawing.Point(158, 22)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(48, 13)
        Me.Label980.TabIndex = 86
        Me.Label980.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PicReduc14)
        Me.GroupBox13.Controls.Add(Me.PicBoxNormal14)
        Me.GroupBox13.Controls.Add(Me.PictureListBox14)
        Me.GroupBox13.Controls.Add(Me.SavedPicList14)
        Me.GroupBox13.Controls.Add(Me.Label767)
        Me.GroupBox13.Controls.Add(Me.Label769)
        Me.GroupBox13.Controls.Add(Me.Label803)
        Me.GroupBox13.Controls.Add(Me.Label972)
        Me.GroupBox13.Controls.Add(Me.PicSelSubtr14)
        Me.GroupBox13.Controls.Add(Me.Label974)
        Me.GroupBox13.Controls.Add(Me.Label975)
        Me.GroupBox13.Controls.Add(Me.savePiclist14)
        Me.GroupBox13.Controls.Add(Me.PicSelSave14)
        Me.GroupBox13.Controls.Add(Me.PicSeladd14)
        Me.GroupBox13.Controls.Add(Me.PiclistboxLbQty14)
        Me.GroupBox13.Controls.Add(Me.PicListFont14)
        Me.GroupBox13.Controls.Add(Me.PicListTime14)
        Me.GroupBox13.Controls.Add(Me.PicChngeSel14)
        Me.GroupBox13.Controls.Add(Me.Label973)
        Me.GroupBox13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(4, 310)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox13.TabIndex = 1661
        Me.GroupBox13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox13, "Picture Options  for Pop Out Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías p" & _
                "ara el Cuadro Saltante 6.")
        '
        'PicReduc14
        '
        Me.PicReduc14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc14.FlatAppearance.BorderSize = 0
        Me.PicReduc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc14.Image = My.Resources.Resources.arrow_left
        Me.PicReduc14.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc14.Name = "PicReduc14"
        Me.PicReduc14.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc14.TabIndex = 1655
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
        Me.PicBoxNormal14.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal14.Name = "PicBoxNormal14"
        Me.PicBoxNormal14.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal14.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal14, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal14.UseVisualStyleBackColor = True
        Me.PicBoxNormal14.Visible = False
        '
        'PictureListBox14
        '
        Me.PictureListBox14.AllowDrop = True
        Me.PictureListBox14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox14.FormattingEnabled = True
        Me.PictureListBox14.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox14.Name = "PictureListBox14"
        Me.PictureListBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox14.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox14.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.PictureListBox14, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 6.")
        '
        'SavedPicList14
        '
        Me.SavedPicList14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList14.FlatAppearance.BorderSize = 0
        Me.SavedPicList14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList14.Image = My.Resources.Resources.application_add
        Me.SavedPicList14.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList14.Name = "SavedPicList14"
        Me.SavedPicList14.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList14.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList14, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList14.UseVisualStyleBackColor = True
        '
        'Label767
        '
        Me.Label767.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label767.AutoSize = True
        Me.Label767.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label767.Location = New System.Drawing.Point(685, 22)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(48, 13)
        Me.Label767.TabIndex = 1650
        Me.Label767.Text = "Save List"
        '
        'Label769
        '
        Me.Label769.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label769.AutoSize = True
        Me.Label769.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label769.ForeColor = System.Drawing.Color.White
        Me.Label769.Location = New System.Drawing.Point(93, 22)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(38, 13)
        Me.Label769.TabIndex = 1610
        Me.Label769.Text = "Timing"
        '
        'Label803
        '
        Me.Label803.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label803.AutoSize = True
        Me.Label803.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label803.Location = New System.Drawing.Point(482, 22)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(25, 13)
        Me.Label803.TabIndex = 97
        Me.Label803.Text = "Add"
        '
        'Label972
        '
        Me.Label972.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(533, 22)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(45, 13)
        Me.Label972.TabIndex = 1596
        Me.Label972.Text = "Remove"
        '
        'PicSelSubtr14
        '
        Me.PicSelSubtr14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr14.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr14.Image = My.Resources.Resources.minus
        Me.PicSelSubtr14.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr14.Name = "PicSelSubtr14"
        Me.PicSelSubtr14.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr14.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr14, "Remover Selección.")
        Me.PicSelSubtr14.UseVisualStyleBackColor = True
        '
        'Label974
        '
        Me.Label974.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(598, 22)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(65, 13)
        Me.Label974.TabIndex = 67
        Me.Label974.Text = "Save Picture"
        '
        'Label975
        '
        Me.Label975.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(754, 22)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(49, 13)
        Me.Label975.TabIndex = 1628
        Me.Label975.Text = "Load List"
        '
        'savePiclist14
        '
        Me.savePiclist14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist14.FlatAppearance.BorderSize = 0
        Me.savePiclist14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist14.Image = My.Resources.Resources.page_save
        Me.savePiclist14.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist14.Name = "savePiclist14"
        Me.savePiclist14.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist14.TabIndex = 63
        Me.ToolTip2.SetToolTip(Me.savePiclist14, "Guardar el listado de selecciones.")
        Me.savePiclist14.UseVisualStyleBackColor = True
        '
        'PicSelSave14
        '
        Me.PicSelSave14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave14.FlatAppearance.BorderSize = 0
        Me.PicSelSave14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave14.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave14.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave14.Name = "PicSelSave14"
        Me.PicSelSave14.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave14.TabIndex = 36
        Me.ToolTip2.SetToolTip(Me.PicSelSave14, "Guardar Selección.")
        Me.PicSelSave14.UseVisualStyleBackColor = True
        '
        'PicSeladd14
        '
        Me.PicSeladd14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd14.FlatAppearance.BorderSize = 0
        Me.PicSeladd14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd14.Image = My.Resources.Resources.add
        Me.PicSeladd14.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd14.Name = "PicSeladd14"
        Me.PicSeladd14.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd14.TabIndex = 52
        Me.ToolTip2.SetToolTip(Me.PicSeladd14, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 6.")
        Me.PicSeladd14.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty14
        '
        Me.PiclistboxLbQty14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty14.AutoSize = True
        Me.PiclistboxLbQty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty14.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty14.Name = "PiclistboxLbQty14"
        Me.PiclistboxLbQty14.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty14.TabIndex = 107
        Me.PiclistboxLbQty14.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty14, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont14
        '
        Me.PicListFont14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont14.FlatAppearance.BorderSize = 0
        Me.PicListFont14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont14.Image = My.Resources.Resources.font
        Me.PicListFont14.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont14.Name = "PicListFont14"
        Me.PicListFont14.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont14.TabIndex = 82
        Me.ToolTip2.SetToolTip(Me.PicListFont14, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont14.UseVisualStyleBackColor = True
        '
        'PicListTime14
        '
        Me.PicListTime14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime14.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime14.MaxLength = 4
        Me.PicListTime14.Name = "PicListTime14"
        Me.PicListTime14.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime14.TabIndex = 94
        Me.PicListTime14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime14, "Sequencia del tiempo.")
        '
        'PicChngeSel14
        '
        Me.PicChngeSel14.AutoSize = True
        Me.PicChngeSel14.Enabled = False
        Me.PicChngeSel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel14.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel14.Name = "PicChngeSel14"
        Me.PicChngeSel14.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel14.TabIndex = 28
        Me.PicChngeSel14.Text = "Select"
        Me.ToolTip2.SetToolTip(Me.PicChngeSel14, "Seleccionar.")
        Me.PicChngeSel14.UseVisualStyleBackColor = True
        '
        'Label973
        '
        Me.Label973.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(158, 22)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(48, 13)
        Me.Label973.TabIndex = 86
        Me.Label973.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PicReduc15)
        Me.GroupBox12.Controls.Add(Me.PicBoxNormal15)
        Me.GroupBox12.Controls.Add(Me.PictureListBox15)
        Me.GroupBox12.Controls.Add(Me.SavedPicList15)
        Me.GroupBox12.Controls.Add(Me.Label42)
        Me.GroupBox12.Controls.Add(Me.Label43)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.PicSelSubtr15)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.savePiclist15)
        Me.GroupBox12.Controls.Add(Me.PicSelSave15)
        Me.GroupBox12.Controls.Add(Me.PicSeladd15)
        Me.GroupBox12.Controls.Add(Me.PiclistboxLbQty15)
        Me.GroupBox12.Controls.Add(Me.PicListFont15)
        Me.GroupBox12.Controls.Add(Me.PicListTime15)
        Me.GroupBox12.Controls.Add(Me.PicChngeSel15)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(4, 365)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox12.TabIndex = 1660
        Me.GroupBox12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox12, "Picture Options  for Pop Out Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías p" & _
                "ara el Cuadro Saltante 7.")
        '
        'PicReduc15
        '
        Me.PicReduc15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc15.FlatAppearance.BorderSize = 0
        Me.PicReduc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc15.Image = My.Resources.Resources.arrow_left
        Me.PicReduc15.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc15.Name = "PicReduc15"
        Me.PicReduc15.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc15.TabIndex = 1655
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
        Me.PicBoxNormal15.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal15.Name = "PicBoxNormal15"
        Me.PicBoxNormal15.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal15.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal15, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal15.UseVisualStyleBackColor = True
        Me.PicBoxNormal15.Visible = False
        '
        'PictureListBox15
        '
        Me.PictureListBox15.AllowDrop = True
        Me.PictureListBox15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox15.FormattingEnabled = True
        Me.PictureListBox15.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox15.Name = "PictureListBox15"
        Me.PictureListBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox15.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox15.TabIndex = 19
        Me.ToolTip2.SetToolTip(Me.PictureListBox15, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 7.")
        '
        'SavedPicList15
        '
        Me.SavedPicList15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList15.FlatAppearance.BorderSize = 0
        Me.SavedPicList15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList15.Image = My.Resources.Resources.application_add
        Me.SavedPicList15.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList15.Name = "SavedPicList15"
        Me.SavedPicList15.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList15.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList15, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList15.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(685, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 13)
        Me.Label42.TabIndex = 1650
        Me.Label42.Text = "Save List"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(93, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 13)
        Me.Label43.TabIndex = 1610
        Me.Label43.Text = "Timing"
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(482, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 97
        Me.Label46.Text = "Add"
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(533, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 1596
        Me.Label47.Text = "Remove"
        '
        'PicSelSubtr15
        '
        Me.PicSelSubtr15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr15.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr15.Image = My.Resources.Resources.minus
        Me.PicSelSubtr15.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr15.Name = "PicSelSubtr15"
        Me.PicSelSubtr15.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr15.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr15, "Remover Selección.")
        Me.PicSelSubtr15.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(598, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 13)
        Me.Label59.TabIndex = 67
        Me.Label59.Text = "Save Picture"
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(754, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 13)
        Me.Label70.TabIndex = 1628
        Me.Label70.Text = "Load List"
        '
        'savePiclist15
        '
        Me.savePiclist15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist15.FlatAppearance.BorderSize = 0
        Me.savePiclist15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist15.Image = My.Resources.Resources.page_save
        Me.savePiclist15.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist15.Name = "savePiclist15"
        Me.savePiclist15.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist15.TabIndex = 65
        Me.ToolTip2.SetToolTip(Me.savePiclist15, "Guardar el listado de selecciones.")
        Me.savePiclist15.UseVisualStyleBackColor = True
        '
        'PicSelSave15
        '
        Me.PicSelSave15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave15.FlatAppearance.BorderSize = 0
        Me.PicSelSave15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave15.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave15.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave15.Name = "PicSelSave15"
        Me.PicSelSave15.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave15.TabIndex = 37
        Me.ToolTip2.SetToolTip(Me.PicSelSave15, "Guardar Selección.")
        Me.PicSelSave15.UseVisualStyleBackColor = True
        '
        'PicSeladd15
        '
        Me.PicSeladd15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd15.FlatAppearance.BorderSize = 0
        Me.PicSeladd15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd15.Image = My.Resources.Resources.add
        Me.PicSeladd15.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd15.Name = "PicSeladd15"
        Me.PicSeladd15.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd15.TabIndex = 53
        Me.ToolTip2.SetToolTip(Me.PicSeladd15, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 7.")
        Me.PicSeladd15.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty15
        '
        Me.PiclistboxLbQty15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty15.AutoSize = True
        Me.PiclistboxLbQty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty15.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty15.Name = "PiclistboxLbQty15"
        Me.PiclistboxLbQty15.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty15.TabIndex = 108
        Me.PiclistboxLbQty15.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty15, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont15
        '
        Me.PicListFont15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont15.FlatAppearance.BorderSize = 0
        Me.PicListFont15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont15.Image = My.Resources.Resources.font
        Me.PicListFont15.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont15.Name = "PicListFont15"
        Me.PicListFont15.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont15.TabIndex = 83
        Me.ToolTip2.SetToolTip(Me.PicListFont15, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont15.UseVisualStyleBackColor = True
        '
        'PicListTime15
        '
        Me.PicListTime15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime15.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime15.MaxLength = 4
        Me.PicListTime15.Name = "PicListTime15"
        Me.PicListTime15.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime15.TabIndex = 95
        Me.PicListTime15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime15, "Sequencia del tiempo.")
        '
        'PicChngeSel15
        '
        Me.PicChngeSel15.AutoSize = True
        Me.PicChngeSel15.Enabled = False
        Me.PicChngeSel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel15.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel15.Name = "PicChngeSel15"
        Me.PicChngeSel15.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel15.TabIndex = 29
        Me.PicChngeSel15.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel15, "Seleccionar.")
        Me.PicChngeSel15.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(158, 22)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 13)
        Me.Label48.TabIndex = 86
        Me.Label48.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PicReduc16)
        Me.GroupBox11.Controls.Add(Me.PicBoxNormal16)
        Me.GroupBox11.Controls.Add(Me.PictureListBox16)
        Me.GroupBox11.Controls.Add(Me.SavedPicList16)
        Me.GroupBox11.Controls.Add(Me.Label15)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Controls.Add(Me.PicSelSubtr16)
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.savePiclist16)
        Me.GroupBox11.Controls.Add(Me.PicSelSave16)
        Me.GroupBox11.Controls.Add(Me.PicSeladd16)
        Me.GroupBox11.Controls.Add(Me.PiclistboxLbQty16)
        Me.GroupBox11.Controls.Add(Me.PicListFont16)
        Me.GroupBox11.Controls.Add(Me.PicListTime16)
        Me.GroupBox11.Controls.Add(Me.PicChngeSel16)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(4, 420)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox11.TabIndex = 1659
        Me.GroupBox11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox11, "Picture Options  for Pop Out Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías p" & _
                "ara el Cuadro Saltante 8.")
        '
        'PicReduc16
        '
        Me.PicReduc16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc16.FlatAppearance.BorderSize = 0
        Me.PicReduc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc16.Image = My.Resources.Resources.arrow_left
        Me.PicReduc16.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc16.Name = "PicReduc16"
        Me.PicReduc16.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc16.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicReduc16, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc16.UseVisualStyleBackColor = True
        '
        'PicBoxNormal16
        '
        Me.PicBoxNormal16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal16.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal16.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal16.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal16.Name = "PicBoxNormal16"
        Me.PicBoxNormal16.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal16.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal16, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal16.UseVisualStyleBackColor = True
        Me.PicBoxNormal16.Visible = False
        '
        'PictureListBox16
        '
        Me.PictureListBox16.AllowDrop = True
        Me.PictureListBox16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox16.FormattingEnabled = True
        Me.PictureListBox16.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox16.Name = "PictureListBox16"
        Me.PictureListBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox16.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox16.TabIndex = 22
        Me.ToolTip2.SetToolTip(Me.PictureListBox16, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Picture Fr" & _
                "ame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 8.")
        '
        'SavedPicList16
        '
        Me.SavedPicList16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList16.FlatAppearance.BorderSize = 0
        Me.SavedPicList16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList16.Image = My.Resources.Resources.application_add
        Me.SavedPicList16.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList16.Name = "SavedPicList16"
        Me.SavedPicList16.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList16.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList16, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList16.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(685, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 1650
        Me.Label15.Text = "Save List"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(93, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 1610
        Me.Label29.Text = "Timing"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(482, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 13)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "Add"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(533, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 1596
        Me.Label35.Text = "Remove"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label40.AutoSize = True
    End Sub

End Class
