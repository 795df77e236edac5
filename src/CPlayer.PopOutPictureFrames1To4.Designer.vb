Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.PiclistboxLbQty9.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty9.TabIndex = 102
        Me.PiclistboxLbQty9.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty9, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de" & _
        " selecciones.")
        '
        'PicSelSave9
        '
        Me.PicSelSave9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave9.FlatAppearance.BorderSize = 0
        Me.PicSelSave9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave9.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.PicSelSave9.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave9.Name = "PicSelSave9"
        Me.PicSelSave9.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave9.TabIndex = 31
        Me.ToolTip2.SetToolTip(Me.PicSelSave9, "Guardar Selección.")
        Me.PicSelSave9.UseVisualStyleBackColor = True
        '
        'Label1005
        '
        Me.Label1005.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1005.AutoSize = True
        Me.Label1005.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1005.ForeColor = System.Drawing.Color.White
        Me.Label1005.Location = New System.Drawing.Point(93, 22)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(38, 13)
        Me.Label1005.TabIndex = 1610
        Me.Label1005.Text = "Timing"
        '
        'Label1006
        '
        Me.Label1006.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1006.AutoSize = True
        Me.Label1006.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1006.Location = New System.Drawing.Point(482, 22)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(25, 13)
        Me.Label1006.TabIndex = 97
        Me.Label1006.Text = "Add"
        '
        'savePiclist9
        '
        Me.savePiclist9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist9.FlatAppearance.BorderSize = 0
        Me.savePiclist9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist9.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist9.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist9.Name = "savePiclist9"
        Me.savePiclist9.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist9.TabIndex = 58
        Me.ToolTip2.SetToolTip(Me.savePiclist9, "Guardar el listado de selecciones.")
        Me.savePiclist9.UseVisualStyleBackColor = True
        '
        'Label1007
        '
        Me.Label1007.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1007.AutoSize = True
        Me.Label1007.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1007.Location = New System.Drawing.Point(533, 22)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(45, 13)
        Me.Label1007.TabIndex = 1596
        Me.Label1007.Text = "Remove"
        '
        'Label1009
        '
        Me.Label1009.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1009.AutoSize = True
        Me.Label1009.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1009.Location = New System.Drawing.Point(598, 22)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(65, 13)
        Me.Label1009.TabIndex = 67
        Me.Label1009.Text = "Save Picture"
        '
        'Label1010
        '
        Me.Label1010.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1010.AutoSize = True
        Me.Label1010.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1010.Location = New System.Drawing.Point(754, 22)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(49, 13)
        Me.Label1010.TabIndex = 1628
        Me.Label1010.Text = "Load List"
        '
        'Label1008
        '
        Me.Label1008.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1008.AutoSize = True
        Me.Label1008.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1008.Location = New System.Drawing.Point(158, 22)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(48, 13)
        Me.Label1008.TabIndex = 86
        Me.Label1008.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PicReduc10)
        Me.GroupBox17.Controls.Add(Me.PicBoxNormal10)
        Me.GroupBox17.Controls.Add(Me.PictureListBox10)
        Me.GroupBox17.Controls.Add(Me.SavedPicList10)
        Me.GroupBox17.Controls.Add(Me.PicSelSubtr10)
        Me.GroupBox17.Controls.Add(Me.Label997)
        Me.GroupBox17.Controls.Add(Me.Label998)
        Me.GroupBox17.Controls.Add(Me.PicChngeSel10)
        Me.GroupBox17.Controls.Add(Me.Label999)
        Me.GroupBox17.Controls.Add(Me.Label1000)
        Me.GroupBox17.Controls.Add(Me.Label1002)
        Me.GroupBox17.Controls.Add(Me.PicListFont10)
        Me.GroupBox17.Controls.Add(Me.PicListTime10)
        Me.GroupBox17.Controls.Add(Me.PicSeladd10)
        Me.GroupBox17.Controls.Add(Me.PicSelSave10)
        Me.GroupBox17.Controls.Add(Me.Label1003)
        Me.GroupBox17.Controls.Add(Me.savePiclist10)
        Me.GroupBox17.Controls.Add(Me.PiclistboxLbQty10)
        Me.GroupBox17.Controls.Add(Me.Label1001)
        Me.GroupBox17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.White
        Me.GroupBox17.Location = New System.Drawing.Point(4, 90)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox17.TabIndex = 1665
        Me.GroupBox17.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox17, "Picture Options  for Pop Out Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Opciones de fotografías para el Cuadro Saltante 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicReduc10
        '
        Me.PicReduc10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc10.FlatAppearance.BorderSize = 0
        Me.PicReduc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc10.Image = Global.PELNELIA.My.Resources.Resources.arrow_left
        Me.PicReduc10.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc10.Name = "PicReduc10"
        Me.PicReduc10.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc10.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicReduc10, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de " & _
        "los Cuadros de las Fotografías.")
        Me.PicReduc10.UseVisualStyleBackColor = True
        '
        'PicBoxNormal10
        '
        Me.PicBoxNormal10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal10.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal10.Image = Global.PELNELIA.My.Resources.Resources.arrow_right
        Me.PicBoxNormal10.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal10.Name = "PicBoxNormal10"
        Me.PicBoxNormal10.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal10.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal10, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de lo" & _
        "s Cuadros de las Fotografías.")
        Me.PicBoxNormal10.UseVisualStyleBackColor = True
        Me.PicBoxNormal10.Visible = False
        '
        'PictureListBox10
        '
        Me.PictureListBox10.AllowDrop = True
        Me.PictureListBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox10.FormattingEnabled = True
        Me.PictureListBox10.Location = New System.Drawing.Point(205, 14)
        Me.PictureListBox10.Name = "PictureListBox10"
        Me.PictureListBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox10.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox10.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.PictureListBox10, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Pict" & _
        "ure Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 2.")
        '
        'SavedPicList10
        '
        Me.SavedPicList10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList10.FlatAppearance.BorderSize = 0
        Me.SavedPicList10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList10.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SavedPicList10.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList10.Name = "SavedPicList10"
        Me.SavedPicList10.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList10.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList10, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList10.UseVisualStyleBackColor = True
        '
        'PicSelSubtr10
        '
        Me.PicSelSubtr10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr10.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr10.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr10.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr10.Name = "PicSelSubtr10"
        Me.PicSelSubtr10.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr10.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr10, "Remover Selección.")
        Me.PicSelSubtr10.UseVisualStyleBackColor = True
        '
        'Label997
        '
        Me.Label997.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label997.AutoSize = True
        Me.Label997.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label997.Location = New System.Drawing.Point(685, 22)
        Me.Label997.Name = "Label997"
        Me.Label997.Size = New System.Drawing.Size(48, 13)
        Me.Label997.TabIndex = 1650
        Me.Label997.Text = "Save List"
        '
        'Label998
        '
        Me.Label998.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label998.AutoSize = True
        Me.Label998.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label998.ForeColor = System.Drawing.Color.White
        Me.Label998.Location = New System.Drawing.Point(93, 22)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(38, 13)
        Me.Label998.TabIndex = 1610
        Me.Label998.Text = "Timing"
        '
        'PicChngeSel10
        '
        Me.PicChngeSel10.AutoSize = True
        Me.PicChngeSel10.Enabled = False
        Me.PicChngeSel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel10.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel10.Name = "PicChngeSel10"
        Me.PicChngeSel10.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel10.TabIndex = 24
        Me.PicChngeSel10.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel10, "Seleccionar.")
        Me.PicChngeSel10.UseVisualStyleBackColor = True
        '
        'Label999
        '
        Me.Label999.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label999.AutoSize = True
        Me.Label999.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label999.Location = New System.Drawing.Point(482, 22)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(25, 13)
        Me.Label999.TabIndex = 97
        Me.Label999.Text = "Add"
        '
        'Label1000
        '
        Me.Label1000.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1000.AutoSize = True
        Me.Label1000.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1000.Location = New System.Drawing.Point(533, 22)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(45, 13)
        Me.Label1000.TabIndex = 1596
        Me.Label1000.Text = "Remove"
        '
        'Label1002
        '
        Me.Label1002.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1002.AutoSize = True
        Me.Label1002.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1002.Location = New System.Drawing.Point(598, 22)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(65, 13)
        Me.Label1002.TabIndex = 67
        Me.Label1002.Text = "Save Picture"
        '
        'PicListFont10
        '
        Me.PicListFont10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont10.FlatAppearance.BorderSize = 0
        Me.PicListFont10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont10.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont10.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont10.Name = "PicListFont10"
        Me.PicListFont10.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont10.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.PicListFont10, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont10.UseVisualStyleBackColor = True
        '
        'PicListTime10
        '
        Me.PicListTime10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime10.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime10.MaxLength = 4
        Me.PicListTime10.Name = "PicListTime10"
        Me.PicListTime10.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime10.TabIndex = 90
        Me.PicListTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime10, "Sequencia del tiempo.")
        '
        'PicSeladd10
        '
        Me.PicSeladd10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd10.FlatAppearance.BorderSize = 0
        Me.PicSeladd10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd10.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd10.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd10.Name = "PicSeladd10"
        Me.PicSeladd10.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd10.TabIndex = 48
        Me.ToolTip2.SetToolTip(Me.PicSeladd10, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Pop Out Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 2.")
        Me.PicSeladd10.UseVisualStyleBackColor = True
        '
        'PicSelSave10
        '
        Me.PicSelSave10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave10.FlatAppearance.BorderSize = 0
        Me.PicSelSave10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave10.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.PicSelSave10.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave10.Name = "PicSelSave10"
        Me.PicSelSave10.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave10.TabIndex = 32
        Me.ToolTip2.SetToolTip(Me.PicSelSave10, "Guardar Selección.")
        Me.PicSelSave10.UseVisualStyleBackColor = True
        '
        'Label1003
        '
        Me.Label1003.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1003.AutoSize = True
        Me.Label1003.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1003.Location = New System.Drawing.Point(754, 22)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(49, 13)
        Me.Label1003.TabIndex = 1628
        Me.Label1003.Text = "Load List"
        '
        'savePiclist10
        '
        Me.savePiclist10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist10.FlatAppearance.BorderSize = 0
        Me.savePiclist10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist10.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist10.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist10.Name = "savePiclist10"
        Me.savePiclist10.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist10.TabIndex = 59
        Me.ToolTip2.SetToolTip(Me.savePiclist10, "Guardar el listado de selecciones.")
        Me.savePiclist10.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty10
        '
        Me.PiclistboxLbQty10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty10.AutoSize = True
        Me.PiclistboxLbQty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty10.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty10.Name = "PiclistboxLbQty10"
        Me.PiclistboxLbQty10.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty10.TabIndex = 103
        Me.PiclistboxLbQty10.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty10, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de" & _
        " selecciones.")
        '
        'Label1001
        '
        Me.Label1001.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1001.AutoSize = True
        Me.Label1001.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1001.Location = New System.Drawing.Point(158, 22)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(48, 13)
        Me.Label1001.TabIndex = 86
        Me.Label1001.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PicReduc11)
        Me.GroupBox16.Controls.Add(Me.PicBoxNormal11)
        Me.GroupBox16.Controls.Add(Me.PictureListBox11)
        Me.GroupBox16.Controls.Add(Me.SavedPicList11)
        Me.GroupBox16.Controls.Add(Me.Label990)
        Me.GroupBox16.Controls.Add(Me.PicSelSubtr11)
        Me.GroupBox16.Controls.Add(Me.Label991)
        Me.GroupBox16.Controls.Add(Me.Label992)
        Me.GroupBox16.Controls.Add(Me.Label993)
        Me.GroupBox16.Controls.Add(Me.Label995)
        Me.GroupBox16.Controls.Add(Me.PicChngeSel11)
        Me.GroupBox16.Controls.Add(Me.Label996)
        Me.GroupBox16.Controls.Add(Me.PicSelSave11)
        Me.GroupBox16.Controls.Add(Me.PicSeladd11)
        Me.GroupBox16.Controls.Add(Me.savePiclist11)
        Me.GroupBox16.Controls.Add(Me.PiclistboxLbQty11)
        Me.GroupBox16.Controls.Add(Me.PicListFont11)
        Me.GroupBox16.Controls.Add(Me.PicListTime11)
        Me.GroupBox16.Controls.Add(Me.Label994)
        Me.GroupBox16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(4, 145)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox16.TabIndex = 1664
        Me.GroupBox16.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox16, "Picture Options  for Pop Out Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Opciones de fotografías para el Cuadro Saltante 3.")
        '
        'PicReduc11
        '
        Me.PicReduc11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc11.FlatAppearance.BorderSize = 0
        Me.PicReduc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc11.Image = Global.PELNELIA.My.Resources.Resources.arrow_left
        Me.PicReduc11.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc11.Name = "PicReduc11"
        Me.PicReduc11.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc11.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicReduc11, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de " & _
        "los Cuadros de las Fotografías.")
        Me.PicReduc11.UseVisualStyleBackColor = True
        '
        'PicBoxNormal11
        '
        Me.PicBoxNormal11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal11.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal11.Image = Global.PELNELIA.My.Resources.Resources.arrow_right
        Me.PicBoxNormal11.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal11.Name = "PicBoxNormal11"
        Me.PicBoxNormal11.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal11.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal11, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de lo" & _
        "s Cuadros de las Fotografías.")
        Me.PicBoxNormal11.UseVisualStyleBackColor = True
        Me.PicBoxNormal11.Visible = False
        '
        'PictureListBox11
        '
        Me.PictureListBox11.AllowDrop = True
        Me.PictureListBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox11.FormattingEnabled = True
        Me.PictureListBox11.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox11.Name = "PictureListBox11"
        Me.PictureListBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox11.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox11.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.PictureListBox11, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Pict" & _
        "ure Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 3.")
        '
        'SavedPicList11
        '
        Me.SavedPicList11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList11.FlatAppearance.BorderSize = 0
        Me.SavedPicList11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList11.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SavedPicList11.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList11.Name = "SavedPicList11"
        Me.SavedPicList11.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList11.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList11, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList11.UseVisualStyleBackColor = True
        '
        'Label990
        '
        Me.Label990.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label990.AutoSize = True
        Me.Label990.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label990.Location = New System.Drawing.Point(685, 22)
        Me.Label990.Name = "Label990"
        Me.Label990.Size = New System.Drawing.Size(48, 13)
        Me.Label990.TabIndex = 1650
        Me.Label990.Text = "Save List"
        '
        'PicSelSubtr11
        '
        Me.PicSelSubtr11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr11.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr11.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr11.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr11.Name = "PicSelSubtr11"
        Me.PicSelSubtr11.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr11.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr11, "Remover Selección.")
        Me.PicSelSubtr11.UseVisualStyleBackColor = True
        '
        'Label991
        '
        Me.Label991.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label991.AutoSize = True
        Me.Label991.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label991.ForeColor = System.Drawing.Color.White
        Me.Label991.Location = New System.Drawing.Point(93, 22)
        Me.Label991.Name = "Label991"
        Me.Label991.Size = New System.Drawing.Size(38, 13)
        Me.Label991.TabIndex = 1610
        Me.Label991.Text = "Timing"
        '
        'Label992
        '
        Me.Label992.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label992.AutoSize = True
        Me.Label992.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label992.Location = New System.Drawing.Point(482, 22)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(25, 13)
        Me.Label992.TabIndex = 97
        Me.Label992.Text = "Add"
        '
        'Label993
        '
        Me.Label993.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label993.AutoSize = True
        Me.Label993.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label993.Location = New System.Drawing.Point(533, 22)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(45, 13)
        Me.Label993.TabIndex = 1596
        Me.Label993.Text = "Remove"
        '
        'Label995
        '
        Me.Label995.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label995.AutoSize = True
        Me.Label995.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label995.Location = New System.Drawing.Point(598, 22)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(65, 13)
        Me.Label995.TabIndex = 67
        Me.Label995.Text = "Save Picture"
        '
        'PicChngeSel11
        '
        Me.PicChngeSel11.AutoSize = True
        Me.PicChngeSel11.Enabled = False
        Me.PicChngeSel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel11.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel11.Name = "PicChngeSel11"
        Me.PicChngeSel11.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel11.TabIndex = 25
        Me.PicChngeSel11.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel11, "Seleccionar.")
        Me.PicChngeSel11.UseVisualStyleBackColor = True
        '
        'Label996
        '
        Me.Label996.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label996.AutoSize = True
        Me.Label996.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label996.Location = New System.Drawing.Point(754, 22)
        Me.Label996.Name = "Label996"
        Me.Label996.Size = New System.Drawing.Size(49, 13)
        Me.Label996.TabIndex = 1628
        Me.Label996.Text = "Load List"
        '
        'PicSelSave11
        '
        Me.PicSelSave11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave11.FlatAppearance.BorderSize = 0
        Me.PicSelSave11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave11.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.PicSelSave11.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave11.Name = "PicSelSave11"
        Me.PicSelSave11.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave11.TabIndex = 33
        Me.ToolTip2.SetToolTip(Me.PicSelSave11, "Guardar Selección.")
        Me.PicSelSave11.UseVisualStyleBackColor = True
        '
        'PicSeladd11
        '
        Me.PicSeladd11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd11.FlatAppearance.BorderSize = 0
        Me.PicSeladd11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd11.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd11.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd11.Name = "PicSeladd11"
        Me.PicSeladd11.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd11.TabIndex = 49
        Me.ToolTip2.SetToolTip(Me.PicSeladd11, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Pop Out Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 3.")
        Me.PicSeladd11.UseVisualStyleBackColor = True
        '
        'savePiclist11
        '
        Me.savePiclist11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist11.FlatAppearance.BorderSize = 0
        Me.savePiclist11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist11.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist11.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist11.Name = "savePiclist11"
        Me.savePiclist11.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist11.TabIndex = 60
        Me.ToolTip2.SetToolTip(Me.savePiclist11, "Guardar el listado de selecciones.")
        Me.savePiclist11.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty11
        '
        Me.PiclistboxLbQty11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty11.AutoSize = True
        Me.PiclistboxLbQty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty11.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty11.Name = "PiclistboxLbQty11"
        Me.PiclistboxLbQty11.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty11.TabIndex = 104
        Me.PiclistboxLbQty11.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty11, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de" & _
        " selecciones.")
        '
        'PicListFont11
        '
        Me.PicListFont11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont11.FlatAppearance.BorderSize = 0
        Me.PicListFont11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont11.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont11.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont11.Name = "PicListFont11"
        Me.PicListFont11.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont11.TabIndex = 79
        Me.ToolTip2.SetToolTip(Me.PicListFont11, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont11.UseVisualStyleBackColor = True
        '
        'PicListTime11
        '
        Me.PicListTime11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime11.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime11.MaxLength = 4
        Me.PicListTime11.Name = "PicListTime11"
        Me.PicListTime11.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime11.TabIndex = 91
        Me.PicListTime11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime11, "Sequencia del tiempo.")
        '
        'Label994
        '
        Me.Label994.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label994.AutoSize = True
        Me.Label994.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label994.Location = New System.Drawing.Point(158, 22)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(48, 13)
        Me.Label994.TabIndex = 86
        Me.Label994.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PicReduc12)
        Me.GroupBox15.Controls.Add(Me.PicBoxNormal12)
        Me.GroupBox15.Controls.Add(Me.PictureListBox12)
        Me.GroupBox15.Controls.Add(Me.SavedPicList12)
        Me.GroupBox15.Controls.Add(Me.Label983)
        Me.GroupBox15.Controls.Add(Me.Label984)
        Me.GroupBox15.Controls.Add(Me.PicSelSubtr12)
        Me.GroupBox15.Controls.Add(Me.Label985)
        Me.GroupBox15.Controls.Add(Me.Label986)
        Me.GroupBox15.Controls.Add(Me.Label988)
        Me.GroupBox15.Controls.Add(Me.Label989)
        Me.GroupBox15.Controls.Add(Me.savePiclist12)
        Me.GroupBox15.Controls.Add(Me.PicSelSave12)
        Me.GroupBox15.Controls.Add(Me.PicSeladd12)
        Me.GroupBox15.Controls.Add(Me.PiclistboxLbQty12)
        Me.GroupBox15.Controls.Add(Me.PicChngeSel12)
        Me.GroupBox15.Controls.Add(Me.PicListFont12)
        Me.GroupBox15.Controls.Add(Me.PicListTime12)
        Me.GroupBox15.Controls.Add(Me.Label987)
        Me.GroupBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox15.TabIndex = 1663
        Me.GroupBox15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox15, "Picture Options  for Pop Out Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Opciones de fotografías para el Cuadro Saltante 4.")
        '
        'PicReduc12
        '
        Me.PicReduc12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc12.FlatAppearance.BorderSize = 0
        Me.PicReduc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc12.Image = Global.PELNELIA.My.Resources.Resources.arrow_left
        Me.PicReduc12.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc12.Name = "PicReduc12"
        Me.PicReduc12.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc12.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.PicReduc12, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de " & _
        "los Cuadros de las Fotografías.")
        Me.PicReduc12.UseVisualStyleBackColor = True
        '
        'PicBoxNormal12
        '
        Me.PicBoxNormal12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal12.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal12.Image = Global.PELNELIA.My.Resources.Resources.arrow_right
        Me.PicBoxNormal12.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal12.Name = "PicBoxNormal12"
        Me.PicBoxNormal12.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal12.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal12, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de lo" & _
        "s Cuadros de las Fotografías.")
        Me.PicBoxNormal12.UseVisualStyleBackColor = True
        Me.PicBoxNormal12.Visible = False
        '
        'PictureListBox12
        '
        Me.PictureListBox12.AllowDrop = True
        Me.PictureListBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox12.FormattingEnabled = True
        Me.PictureListBox12.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox12.Name = "PictureListBox12"
        Me.PictureListBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox12.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox12.TabIndex = 11
        Me.ToolTip2.SetToolTip(Me.PictureListBox12, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Pict" & _
        "ure Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 4.")
        '
        'SavedPicList12
        '
        Me.SavedPicList12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList12.FlatAppearance.BorderSize = 0
        Me.SavedPicList12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList12.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SavedPicList12.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList12.Name = "SavedPicList12"
        Me.SavedPicList12.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList12.TabIndex = 1649
        Me.ToolTip2.SetToolTip(Me.SavedPicList12, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList12.UseVisualStyleBackColor = True
        '
        'Label983
        '
        Me.Label983.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label983.AutoSize = True
        Me.Label983.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label983.Location = New System.Drawing.Point(685, 22)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(48, 13)
        Me.Label983.TabIndex = 1650
        Me.Label983.Text = "Save List"
        '
        'Label984
        '
        Me.Label984.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label984.AutoSize = True
        Me.Label984.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label984.ForeColor = System.Drawing.Color.White
        Me.Label984.Location = New System.Drawing.Point(93, 22)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(38, 13)
        Me.Label984.TabIndex = 1610
        Me.Label984.Text = "Timing"
        '
        'PicSelSubtr12
        '
        Me.PicSelSubtr12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr12.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr12.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr12.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr12.Name = "PicSelSubtr12"
        Me.PicSelSubtr12.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr12.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr12, "Remover Selección.")
        Me.PicSelSubtr12.UseVisualStyleBackColor = True
        '
        'Label985
        '
        Me.Label985.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label985.AutoSize = True
        Me.Label985.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label985.Location = New System.Drawing.Point(482, 22)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(25, 13)
        Me.Label985.TabIndex = 97
        Me.Label985.Text = "Add"
        '
        'Label986
        '
        Me.Label986.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label986.AutoSize = True
        Me.Label986.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label986.Location = New System.Drawing.Point(533, 22)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(45, 13)
        Me.Label986.TabIndex = 1596
        Me.Label986.Text = "Remove"
        '
        'Label988
        '
        Me.Label988.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label988.AutoSize = True
        Me.Label988.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label988.Location = New System.Drawing.Point(598, 22)
        Me.Label988.Name = "Label988"
        Me.Label988.Size = New System.Drawing.Size(65, 13)
        Me.Label988.TabIndex = 67
        Me.Label988.Text = "Save Picture"
        '
        'Label989
        '
        Me.Label989.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label989.AutoSize = True
        Me.Label989.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label989.Location = New System.Drawing.Point(754, 22)
        Me.Label989.Name = "Label989"
        Me.Label989.Size = New System.Drawing.Size(49, 13)
        Me.Label989.TabIndex = 1628
        Me.Label989.Text = "Load List"
        '
        'savePiclist12
        '
        Me.savePiclist12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist12.FlatAppearance.BorderSize = 0
        Me.savePiclist12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist12.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist12.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist12.Name = "savePiclist12"
        Me.savePiclist12.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist12.TabIndex = 61
        Me.ToolTip2.SetToolTip(Me.savePiclist12, "Guardar el listado de selecciones.")
        Me.savePiclist12.UseVisualStyleBackColor = True
        '
        'PicSelSave12
        '
        Me.PicSelSave12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave12.FlatAppearance.BorderSize = 0
        Me.PicSelSave12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave12.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.PicSelSave12.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave12.Name = "PicSelSave12"
        Me.PicSelSave12.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave12.TabIndex = 34
        Me.ToolTip2.SetToolTip(Me.PicSelSave12, "Guardar Selección.")
        Me.PicSelSave12.UseVisualStyleBackColor = True
        '
        'PicSeladd12
        '
        Me.PicSeladd12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd12.FlatAppearance.BorderSize = 0
        Me.PicSeladd12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd12.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd12.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd12.Name = "PicSeladd12"
        Me.PicSeladd12.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd12.TabIndex = 50
        Me.ToolTip2.SetToolTip(Me.PicSeladd12, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Pop Out Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 4.")
        Me.PicSeladd12.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty12
        '
        Me.PiclistboxLbQty12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty12.AutoSize = True
        Me.PiclistboxLbQty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty12.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty12.Name = "PiclistboxLbQty12"
        Me.PiclistboxLbQty12.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty12.TabIndex = 105
        Me.PiclistboxLbQty12.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty12, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de" & _
        " selecciones.")
        '
        'PicChngeSel12
        '
        Me.PicChngeSel12.AutoSize = True
        Me.PicChngeSel12.Enabled = False
        Me.PicChngeSel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel12.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel12.Name = "PicChngeSel12"
        Me.PicChngeSel12.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel12.TabIndex = 26
        Me.PicChngeSel12.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel12, "Seleccionar.")
        Me.PicChngeSel12.UseVisualStyleBackColor = True
        '
        'PicListFont12
        '
        Me.PicListFont12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont12.FlatAppearance.BorderSize = 0
        Me.PicListFont12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont12.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont12.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont12.Name = "PicListFont12"
        Me.PicListFont12.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont12.TabIndex = 80
        Me.ToolTip2.SetToolTip(Me.PicListFont12, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont12.UseVisualStyleBackColor = True
        '
        'PicListTime12
        '
        Me.PicListTime12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime12.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime12.MaxLength = 4
        Me.PicListTime12.Name = "PicListTime12"
        Me.PicListTime12.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime12.TabIndex = 92
        Me.PicListTime12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime12, "Sequencia del tiempo.")
        '
        'Label987
        '
        Me.Label987.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label987.AutoSize = True
        Me.Label987.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label987.Location = New System.Drawing.Point(158, 22)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(48, 13)
        Me.Label987.TabIndex = 86
        Me.Label987.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PicReduc13)
        Me.GroupBox14.Controls.Add(Me.PicBoxNormal13)
        Me.GroupBox14.Controls.Add(Me.PictureListBox13)
        Me.GroupBox14.Controls.Add(Me.SavedPicList13)
        Me.GroupBox14.Controls.Add(Me.Label976)
        Me.GroupBox14.Controls.Add(Me.Label977)
        Me.GroupBox14.Controls.Add(Me.Label978)
        Me.GroupBox14.Controls.Add(Me.PicSelSubtr13)
        Me.GroupBox14.Controls.Add(Me.Label979)
        Me.GroupBox14.Controls.Add(Me.Label981)
        Me.GroupBox14.Controls.Add(Me.Label982)
        Me.GroupBox14.Controls.Add(Me.savePiclist13)
        Me.GroupBox14.Controls.Add(Me.PicSelSave13)
        Me.GroupBox14.Controls.Add(Me.PicSeladd13)
        Me.GroupBox14.Controls.Add(Me.PiclistboxLbQty13)
        Me.GroupBox14.Controls.Add(Me.PicListFont13)
        Me.GroupBox14.Controls.Add(Me.PicListTime13)
        Me.GroupBox14.Controls.Add(Me.PicChngeSel13)
        Me.GroupBox14.Controls.Add(Me.Label980)

    End Sub
End Class
