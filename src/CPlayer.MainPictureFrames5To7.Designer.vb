Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        'PicListTime4
        '
        Me.PicListTime4.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime4.TabIndex = 92
        Me.PicListTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime4, "Sequencia del tiempo.")
        '
        'Label940
        '
        Me.Label940.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label940.AutoSize = True
        Me.Label940.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label940.Location = New System.Drawing.Point(158, 22)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(48, 13)
        Me.Label940.TabIndex = 86
        Me.Label940.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label938
        '
        Me.Label938.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label938.AutoSize = True
        Me.Label938.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label938.Location = New System.Drawing.Point(482, 22)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(25, 13)
        Me.Label938.TabIndex = 97
        Me.Label938.Text = "Add"
        '
        'PicSelSubtr4
        '
        Me.PicSelSubtr4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr4.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr4.Image = My.Resources.Resources.minus
        Me.PicSelSubtr4.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr4.Name = "PicSelSubtr4"
        Me.PicSelSubtr4.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr4.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr4, "Remover Selección.")
        Me.PicSelSubtr4.UseVisualStyleBackColor = True
        '
        'Label939
        '
        Me.Label939.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label939.AutoSize = True
        Me.Label939.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label939.Location = New System.Drawing.Point(533, 22)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(45, 13)
        Me.Label939.TabIndex = 1596
        Me.Label939.Text = "Remove"
        '
        'Label941
        '
        Me.Label941.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label941.AutoSize = True
        Me.Label941.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label941.Location = New System.Drawing.Point(598, 22)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(65, 13)
        Me.Label941.TabIndex = 67
        Me.Label941.Text = "Save Picture"
        '
        'Label936
        '
        Me.Label936.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label936.AutoSize = True
        Me.Label936.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label936.Location = New System.Drawing.Point(685, 22)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(48, 13)
        Me.Label936.TabIndex = 1650
        Me.Label936.Text = "Save List"
        '
        'SavedPicList4
        '
        Me.SavedPicList4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList4.FlatAppearance.BorderSize = 0
        Me.SavedPicList4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList4.Image = My.Resources.Resources.application_add
        Me.SavedPicList4.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList4.Name = "SavedPicList4"
        Me.SavedPicList4.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList4.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList4, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PicReduc5)
        Me.GroupBox5.Controls.Add(Me.PicBoxNormal5)
        Me.GroupBox5.Controls.Add(Me.Label853)
        Me.GroupBox5.Controls.Add(Me.PictureListBox5)
        Me.GroupBox5.Controls.Add(Me.savePiclist5)
        Me.GroupBox5.Controls.Add(Me.PicSelSave5)
        Me.GroupBox5.Controls.Add(Me.PicSeladd5)
        Me.GroupBox5.Controls.Add(Me.PiclistboxLbQty5)
        Me.GroupBox5.Controls.Add(Me.PicListFont5)
        Me.GroupBox5.Controls.Add(Me.PicListTime5)
        Me.GroupBox5.Controls.Add(Me.PicChngeSel5)
        Me.GroupBox5.Controls.Add(Me.Label922)
        Me.GroupBox5.Controls.Add(Me.Label854)
        Me.GroupBox5.Controls.Add(Me.PicSelSubtr5)
        Me.GroupBox5.Controls.Add(Me.Label855)
        Me.GroupBox5.Controls.Add(Me.Label925)
        Me.GroupBox5.Controls.Add(Me.Label852)
        Me.GroupBox5.Controls.Add(Me.SavedPicList5)
        Me.GroupBox5.Controls.Add(Me.Label934)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(4, 255)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox5.TabIndex = 1661
        Me.GroupBox5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox5, "Picture options  for Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotogra" & _
        "fías para el Cuadro 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicReduc5
        '
        Me.PicReduc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc5.FlatAppearance.BorderSize = 0
        Me.PicReduc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc5.Image = My.Resources.Resources.arrow_left
        Me.PicReduc5.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc5.Name = "PicReduc5"
        Me.PicReduc5.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc5.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc5, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuad" & _
        "ros de las Fotografías.")
        Me.PicReduc5.UseVisualStyleBackColor = True
        '
        'PicBoxNormal5
        '
        Me.PicBoxNormal5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal5.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal5.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal5.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal5.Name = "PicBoxNormal5"
        Me.PicBoxNormal5.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal5.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal5, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadro" & _
        "s de las Fotografías.")
        Me.PicBoxNormal5.UseVisualStyleBackColor = True
        Me.PicBoxNormal5.Visible = False
        '
        'Label853
        '
        Me.Label853.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label853.AutoSize = True
        Me.Label853.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label853.ForeColor = System.Drawing.Color.White
        Me.Label853.Location = New System.Drawing.Point(93, 22)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(38, 13)
        Me.Label853.TabIndex = 1610
        Me.Label853.Text = "Timing"
        '
        'PictureListBox5
        '
        Me.PictureListBox5.AllowDrop = True
        Me.PictureListBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox5.FormattingEnabled = True
        Me.PictureListBox5.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox5.Name = "PictureListBox5"
        Me.PictureListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox5.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox5.TabIndex = 14
        Me.ToolTip2.SetToolTip(Me.PictureListBox5, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 5.")
        '
        'savePiclist5
        '
        Me.savePiclist5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist5.FlatAppearance.BorderSize = 0
        Me.savePiclist5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist5.Image = My.Resources.Resources.page_save
        Me.savePiclist5.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist5.Name = "savePiclist5"
        Me.savePiclist5.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist5.TabIndex = 64
        Me.ToolTip2.SetToolTip(Me.savePiclist5, "Guardar el listado de selecciones.")
        Me.savePiclist5.UseVisualStyleBackColor = True
        '
        'PicSelSave5
        '
        Me.PicSelSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave5.FlatAppearance.BorderSize = 0
        Me.PicSelSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave5.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave5.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave5.Name = "PicSelSave5"
        Me.PicSelSave5.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave5.TabIndex = 35
        Me.ToolTip2.SetToolTip(Me.PicSelSave5, "Guardar Selección.")
        Me.PicSelSave5.UseVisualStyleBackColor = True
        '
        'PicSeladd5
        '
        Me.PicSeladd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd5.FlatAppearance.BorderSize = 0
        Me.PicSeladd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd5.Image = My.Resources.Resources.add
        Me.PicSeladd5.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd5.Name = "PicSeladd5"
        Me.PicSeladd5.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd5.TabIndex = 51
        Me.ToolTip2.SetToolTip(Me.PicSeladd5, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pic" & _
        "ture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 5.")
        Me.PicSeladd5.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty5
        '
        Me.PiclistboxLbQty5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty5.AutoSize = True
        Me.PiclistboxLbQty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty5.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty5.Name = "PiclistboxLbQty5"
        Me.PiclistboxLbQty5.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty5.TabIndex = 106
        Me.PiclistboxLbQty5.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty5, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont5
        '
        Me.PicListFont5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont5.FlatAppearance.BorderSize = 0
        Me.PicListFont5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont5.Image = My.Resources.Resources.font
        Me.PicListFont5.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont5.Name = "PicListFont5"
        Me.PicListFont5.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont5.TabIndex = 81
        Me.ToolTip2.SetToolTip(Me.PicListFont5, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont5.UseVisualStyleBackColor = True
        '
        'PicListTime5
        '
        Me.PicListTime5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime5.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime5.MaxLength = 4
        Me.PicListTime5.Name = "PicListTime5"
        Me.PicListTime5.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime5.TabIndex = 93
        Me.PicListTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime5, "Sequencia del tiempo.")
        '
        'PicChngeSel5
        '
        Me.PicChngeSel5.AutoSize = True
        Me.PicChngeSel5.Enabled = False
        Me.PicChngeSel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel5.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel5.Name = "PicChngeSel5"
        Me.PicChngeSel5.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel5.TabIndex = 27
        Me.PicChngeSel5.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel5, "Seleccionar.")
        Me.PicChngeSel5.UseVisualStyleBackColor = True
        '
        'Label922
        '
        Me.Label922.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label922.AutoSize = True
        Me.Label922.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label922.Location = New System.Drawing.Point(158, 22)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(48, 13)
        Me.Label922.TabIndex = 86
        Me.Label922.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label854
        '
        Me.Label854.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label854.AutoSize = True
        Me.Label854.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label854.Location = New System.Drawing.Point(482, 22)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(25, 13)
        Me.Label854.TabIndex = 97
        Me.Label854.Text = "Add"
        '
        'PicSelSubtr5
        '
        Me.PicSelSubtr5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr5.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr5.Image = My.Resources.Resources.minus
        Me.PicSelSubtr5.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr5.Name = "PicSelSubtr5"
        Me.PicSelSubtr5.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr5.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr5, "Remover Selección.")
        Me.PicSelSubtr5.UseVisualStyleBackColor = True
        '
        'Label855
        '
        Me.Label855.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label855.AutoSize = True
        Me.Label855.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label855.Location = New System.Drawing.Point(533, 22)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(45, 13)
        Me.Label855.TabIndex = 1596
        Me.Label855.Text = "Remove"
        '
        'Label925
        '
        Me.Label925.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label925.AutoSize = True
        Me.Label925.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label925.Location = New System.Drawing.Point(598, 22)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(65, 13)
        Me.Label925.TabIndex = 67
        Me.Label925.Text = "Save Picture"
        '
        'Label852
        '
        Me.Label852.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label852.AutoSize = True
        Me.Label852.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label852.Location = New System.Drawing.Point(685, 22)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(48, 13)
        Me.Label852.TabIndex = 1650
        Me.Label852.Text = "Save List"
        '
        'SavedPicList5
        '
        Me.SavedPicList5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList5.FlatAppearance.BorderSize = 0
        Me.SavedPicList5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList5.Image = My.Resources.Resources.application_add
        Me.SavedPicList5.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList5.Name = "SavedPicList5"
        Me.SavedPicList5.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList5.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList5, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList5.UseVisualStyleBackColor = True
        '
        'Label934
        '
        Me.Label934.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label934.AutoSize = True
        Me.Label934.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label934.Location = New System.Drawing.Point(754, 22)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(49, 13)
        Me.Label934.TabIndex = 1628
        Me.Label934.Text = "Load List"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureListBox6)
        Me.GroupBox3.Controls.Add(Me.PicReduc6)
        Me.GroupBox3.Controls.Add(Me.PicBoxNormal6)
        Me.GroupBox3.Controls.Add(Me.SavedPicList6)
        Me.GroupBox3.Controls.Add(Me.Label795)
        Me.GroupBox3.Controls.Add(Me.Label796)
        Me.GroupBox3.Controls.Add(Me.Label837)
        Me.GroupBox3.Controls.Add(Me.Label846)
        Me.GroupBox3.Controls.Add(Me.PicSelSubtr6)
        Me.GroupBox3.Controls.Add(Me.Label850)
        Me.GroupBox3.Controls.Add(Me.Label851)
        Me.GroupBox3.Controls.Add(Me.savePiclist6)
        Me.GroupBox3.Controls.Add(Me.PicSelSave6)
        Me.GroupBox3.Controls.Add(Me.PicListFont6)
        Me.GroupBox3.Controls.Add(Me.PicSeladd6)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQty6)
        Me.GroupBox3.Controls.Add(Me.PicListTime6)
        Me.GroupBox3.Controls.Add(Me.PicChngeSel6)
        Me.GroupBox3.Controls.Add(Me.Label848)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(4, 310)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox3.TabIndex = 1660
        Me.GroupBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox3, "Picture options  for Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotogra" & _
        "fías para el Cuadro 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureListBox6
        '
        Me.PictureListBox6.AllowDrop = True
        Me.PictureListBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox6.FormattingEnabled = True
        Me.PictureListBox6.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox6.Name = "PictureListBox6"
        Me.PictureListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox6.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox6.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.PictureListBox6, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 6.")
        '
        'PicReduc6
        '
        Me.PicReduc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc6.FlatAppearance.BorderSize = 0
        Me.PicReduc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc6.Image = My.Resources.Resources.arrow_left
        Me.PicReduc6.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc6.Name = "PicReduc6"
        Me.PicReduc6.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc6.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc6, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuad" & _
        "ros de las Fotografías.")
        Me.PicReduc6.UseVisualStyleBackColor = True
        '
        'PicBoxNormal6
        '
        Me.PicBoxNormal6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal6.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal6.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal6.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal6.Name = "PicBoxNormal6"
        Me.PicBoxNormal6.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal6.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal6, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadro" & _
        "s de las Fotografías.")
        Me.PicBoxNormal6.UseVisualStyleBackColor = True
        Me.PicBoxNormal6.Visible = False
        '
        'SavedPicList6
        '
        Me.SavedPicList6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList6.FlatAppearance.BorderSize = 0
        Me.SavedPicList6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList6.Image = My.Resources.Resources.application_add
        Me.SavedPicList6.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList6.Name = "SavedPicList6"
        Me.SavedPicList6.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList6.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList6, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList6.UseVisualStyleBackColor = True
        '
        'Label795
        '
        Me.Label795.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label795.AutoSize = True
        Me.Label795.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.Location = New System.Drawing.Point(685, 22)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(48, 13)
        Me.Label795.TabIndex = 1650
        Me.Label795.Text = "Save List"
        '
        'Label796
        '
        Me.Label796.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label796.AutoSize = True
        Me.Label796.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label796.ForeColor = System.Drawing.Color.White
        Me.Label796.Location = New System.Drawing.Point(93, 22)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(38, 13)
        Me.Label796.TabIndex = 1610
        Me.Label796.Text = "Timing"
        '
        'Label837
        '
        Me.Label837.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label837.AutoSize = True
        Me.Label837.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.Location = New System.Drawing.Point(482, 22)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(25, 13)
        Me.Label837.TabIndex = 97
        Me.Label837.Text = "Add"
        '
        'Label846
        '
        Me.Label846.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label846.AutoSize = True
        Me.Label846.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.Location = New System.Drawing.Point(533, 22)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(45, 13)
        Me.Label846.TabIndex = 1596
        Me.Label846.Text = "Remove"
        '
        'PicSelSubtr6
        '
        Me.PicSelSubtr6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr6.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr6.Image = My.Resources.Resources.minus
        Me.PicSelSubtr6.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr6.Name = "PicSelSubtr6"
        Me.PicSelSubtr6.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr6.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr6, "Remover Selección.")
        Me.PicSelSubtr6.UseVisualStyleBackColor = True
        '
        'Label850
        '
        Me.Label850.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label850.AutoSize = True
        Me.Label850.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label850.Location = New System.Drawing.Point(598, 22)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(65, 13)
        Me.Label850.TabIndex = 67
        Me.Label850.Text = "Save Picture"
        '
        'Label851
        '
        Me.Label851.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label851.AutoSize = True
        Me.Label851.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label851.Location = New System.Drawing.Point(754, 22)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(49, 13)
        Me.Label851.TabIndex = 1628
        Me.Label851.Text = "Load List"
        '
        'savePiclist6
        '
        Me.savePiclist6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist6.FlatAppearance.BorderSize = 0
        Me.savePiclist6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist6.Image = My.Resources.Resources.page_save
        Me.savePiclist6.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist6.Name = "savePiclist6"
        Me.savePiclist6.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist6.TabIndex = 63
        Me.ToolTip2.SetToolTip(Me.savePiclist6, "Guardar el listado de selecciones.")
        Me.savePiclist6.UseVisualStyleBackColor = True
        '
        'PicSelSave6
        '
        Me.PicSelSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave6.FlatAppearance.BorderSize = 0
        Me.PicSelSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave6.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave6.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave6.Name = "PicSelSave6"
        Me.PicSelSave6.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave6.TabIndex = 36
        Me.ToolTip2.SetToolTip(Me.PicSelSave6, "Guardar Selección.")
        Me.PicSelSave6.UseVisualStyleBackColor = True
        '
        'PicListFont6
        '
        Me.PicListFont6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont6.FlatAppearance.BorderSize = 0
        Me.PicListFont6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont6.Image = My.Resources.Resources.font
        Me.PicListFont6.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont6.Name = "PicListFont6"
        Me.PicListFont6.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont6.TabIndex = 82
        Me.ToolTip2.SetToolTip(Me.PicListFont6, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont6.UseVisualStyleBackColor = True
        '
        'PicSeladd6
        '
        Me.PicSeladd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd6.FlatAppearance.BorderSize = 0
        Me.PicSeladd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd6.Image = My.Resources.Resources.add
        Me.PicSeladd6.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd6.Name = "PicSeladd6"
        Me.PicSeladd6.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd6.TabIndex = 52
        Me.ToolTip2.SetToolTip(Me.PicSeladd6, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pic" & _
        "ture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 6.")
        Me.PicSeladd6.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty6
        '
        Me.PiclistboxLbQty6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty6.AutoSize = True
        Me.PiclistboxLbQty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty6.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty6.Name = "PiclistboxLbQty6"
        Me.PiclistboxLbQty6.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty6.TabIndex = 107
        Me.PiclistboxLbQty6.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty6, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListTime6
        '
        Me.PicListTime6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime6.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime6.MaxLength = 4
        Me.PicListTime6.Name = "PicListTime6"
        Me.PicListTime6.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime6.TabIndex = 94
        Me.PicListTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime6, "Sequencia del tiempo.")
        '
        'PicChngeSel6
        '
        Me.PicChngeSel6.AutoSize = True
        Me.PicChngeSel6.Enabled = False
        Me.PicChngeSel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel6.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel6.Name = "PicChngeSel6"
        Me.PicChngeSel6.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel6.TabIndex = 28
        Me.PicChngeSel6.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel6, "Seleccionar.")
        Me.PicChngeSel6.UseVisualStyleBackColor = True
        '
        'Label848
        '
        Me.Label848.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label848.AutoSize = True
        Me.Label848.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.Location = New System.Drawing.Point(158, 22)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(48, 13)
        Me.Label848.TabIndex = 86
        Me.Label848.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureListBox7)
        Me.GroupBox2.Controls.Add(Me.PicReduc7)
        Me.GroupBox2.Controls.Add(Me.PicBoxNormal7)
        Me.GroupBox2.Controls.Add(Me.SavedPicList7)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.PicSelSubtr7)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label623)
        Me.GroupBox2.Controls.Add(Me.savePiclist7)
        Me.GroupBox2.Controls.Add(Me.PicSelSave7)
        Me.GroupBox2.Controls.Add(Me.PicSeladd7)
        Me.GroupBox2.Controls.Add(Me.PiclistboxLbQty7)
        Me.GroupBox2.Controls.Add(Me.PicListFont7)
        Me.GroupBox2.Controls.Add(Me.PicListTime7)
        Me.GroupBox2.Controls.Add(Me.PicChngeSel7)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(4, 365)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox2.TabIndex = 1659
        Me.GroupBox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox2, "Picture options  for Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotogra" & _
        "fías para el Cuadro 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureListBox7
        '
        Me.PictureListBox7.AllowDrop = True
        Me.PictureListBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox7.FormattingEnabled = True
        Me.PictureListBox7.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox7.Name = "PictureListBox7"
        Me.PictureListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox7.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox7.TabIndex = 19
        Me.ToolTip2.SetToolTip(Me.PictureListBox7, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 7.")
        '
        'PicReduc7
        '
        Me.PicReduc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc7.FlatAppearance.BorderSize = 0
        Me.PicReduc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc7.Image = My.Resources.Resources.arrow_left
        Me.PicReduc7.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc7.Name = "PicReduc7"
        Me.PicReduc7.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc7.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc7, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuad" & _
        "ros de las Fotografías.")
        Me.PicReduc7.UseVisualStyleBackColor = True
        '
        'PicBoxNormal7
        '
        Me.PicBoxNormal7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal7.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal7.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal7.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal7.Name = "PicBoxNormal7"
        Me.PicBoxNormal7.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal7.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal7, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadro" & _
        "s de las Fotografías.")
        Me.PicBoxNormal7.UseVisualStyleBackColor = True
        Me.PicBoxNormal7.Visible = False
        '
        'SavedPicList7
        '
        Me.SavedPicList7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList7.FlatAppearance.BorderSize = 0
        Me.SavedPicList7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList7.Image = My.Resources.Resources.application_add
        Me.SavedPicList7.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList7.Name = "SavedPicList7"
        Me.SavedPicList7.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList7.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList7, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList7.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(685, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 1650
        Me.Label11.Text = "Save List"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(93, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 1610
        Me.Label12.Text = "Timing"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(482, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "Add"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(533, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 1596
        Me.Label37.Text = "Remove"
        '
        'PicSelSubtr7
        '
        Me.PicSelSubtr7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr7.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr7.Image = My.Resources.Resources.minus
        Me.PicSelSubtr7.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr7.Name = "PicSelSubtr7"
        Me.PicSelSubtr7.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr7.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr7, "Remover Selección.")
        Me.PicSelSubtr7.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(598, 22)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(65, 13)
        Me.Label92.TabIndex = 67
        Me.Label92.Text = "Save Picture"
        '
        'Label623
        '
        Me.Label623.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label623.AutoSize = True
        Me.Label623.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(754, 22)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(49, 13)
        Me.Label623.TabIndex = 1628
        Me.Label623.Text = "Load List"
        '
        'savePiclist7
        '
        Me.savePiclist7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist7.FlatAppearance.BorderSize = 0
        Me.savePiclist7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist7.Image = My.Resources.Resources.page_save
        Me.savePiclist7.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist7.Name = "savePiclist7"
        Me.savePiclist7.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist7.TabIndex = 65
        Me.ToolTip2.SetToolTip(Me.savePiclist7, "Guardar el listado de selecciones.")
        Me.savePiclist7.UseVisualStyleBackColor = True
        '
        'PicSelSave7
        '
        Me.PicSelSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave7.FlatAppearance.BorderSize = 0
        Me.PicSelSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave7.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave7.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave7.Name = "PicSelSave7"
        Me.PicSelSave7.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave7.TabIndex = 37
        Me.ToolTip2.SetToolTip(Me.PicSelSave7, "Guardar Selección.")
        Me.PicSelSave7.UseVisualStyleBackColor = True
        '
        'PicSeladd7
        '
        Me.PicSeladd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd7.FlatAppearance.BorderSize = 0
        Me.PicSeladd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd7.Image = My.Resources.Resources.add
        Me.PicSeladd7.Location = New System.Drawing.Point(462, 19)
        Me.PicSeladd7.Name = "PicSeladd7"
        Me.PicSeladd7.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd7.TabIndex = 53
        Me.ToolTip2.SetToolTip(Me.PicSeladd7, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pic" & _
        "ture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 7.")
        Me.PicSeladd7.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty7
        '
        Me.PiclistboxLbQty7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty7.AutoSize = True
        Me.PiclistboxLbQty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty7.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty7.Name = "PiclistboxLbQty7"
        Me.PiclistboxLbQty7.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty7.TabIndex = 108
        Me.PiclistboxLbQty7.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty7, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont7
        '
        Me.PicListFont7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont7.FlatAppearance.BorderSize = 0
        Me.PicListFont7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont7.Image = My.Resources.Resources.font
        Me.PicListFont7.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont7.Name = "PicListFont7"
        Me.PicListFont7.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont7.TabIndex = 83
        Me.ToolTip2.SetToolTip(Me.PicListFont7, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont7.UseVisualStyleBackColor = True
        '
        'PicListTime7
        '
        Me.PicListTime7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime7.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime7.MaxLength = 4
        Me.PicListTime7.Name = "PicListTime7"
        Me.PicListTime7.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime7.TabIndex = 95
        Me.PicListTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime7, "Sequencia del tiempo.")
        '
        'PicChngeSel7
        '
        Me.PicChngeSel7.AutoSize = True
        Me.PicChngeSel7.Enabled = False
        Me.PicChngeSel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel7.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel7.Name = "PicChngeSel7"
        Me.PicChngeSel7.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel7.TabIndex = 29
        Me.PicChngeSel7.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel7, "Seleccionar.")
        Me.PicChngeSel7.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(158, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PictureListBox8)
        Me.GroupBox7.Controls.Add(Me.PicReduc8)
        Me.GroupBox7.Controls.Add(Me.PicBoxNormal8)
        Me.GroupBox7.Controls.Add(Me.JunkStuffGroupBox)
        Me.GroupBox7.Controls.Add(Me.Label935)
        Me.GroupBox7.Controls.Add(Me.SavedPicList8)
        Me.GroupBox7.Controls.Add(Me.Label722)
        Me.GroupBox7.Controls.Add(Me.Label923)
        Me.GroupBox7.Controls.Add(Me.Label924)
        Me.GroupBox7.Controls.Add(Me.Label927)
        Me.GroupBox7.Controls.Add(Me.Label932)
        Me.GroupBox7.Controls.Add(Me.PicSelSubtr8)
        Me.GroupBox7.Controls.Add(Me.PicChngeSel8)
        Me.GroupBox7.Controls.Add(Me.PicListTime8)
        Me.GroupBox7.Controls.Add(Me.PicListFont8)
        Me.GroupBox7.Controls.Add(Me.PicSeladd8)
        Me.GroupBox7.Controls.Add(Me.LoasBackGSvdList)
        Me.GroupBox7.Controls.Add(Me.savePiclist8)
        Me.GroupBox7.Controls.Add(Me.PicSelSave8)
        Me.GroupBox7.Controls.Add(Me.PiclistboxLbQty8)
        Me.GroupBox7.Controls.Add(Me.MainPicListSaveBtn)
        Me.GroupBox7.Controls.Add(Me.Label926)
        Me.GroupBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(4, 420)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox7.TabIndex = 1658
        Me.GroupBox7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox7, "Picture options  for Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotogra" & _
        "fías para el Cuadro 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureListBox8
        '
        Me.PictureListBox8.AllowDrop = True
        Me.PictureListBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox8.FormattingEnabled = True
        Me.PictureListBox8.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox8.Name = "PictureListBox8"
        Me.PictureListBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox8.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox8.TabIndex = 22
        Me.ToolTip2.SetToolTip(Me.PictureListBox8, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
        "n Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 8.")
        '
    End Sub

End Class
