Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'PicSeladd1
        '
        Me.PicSeladd1.TabIndex = 47
        Me.ToolTip2.SetToolTip(Me.PicSeladd1, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed" & _
        " on Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 1.")
        Me.PicSeladd1.UseVisualStyleBackColor = True
        '
        'PicSelSubtr1
        '
        Me.PicSelSubtr1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr1.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr1.Image = My.Resources.Resources.minus
        Me.PicSelSubtr1.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr1.Name = "PicSelSubtr1"
        Me.PicSelSubtr1.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr1.TabIndex = 1596
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr1, "Remover Selección.")
        Me.PicSelSubtr1.UseVisualStyleBackColor = True
        '
        'SavedPicList1
        '
        Me.SavedPicList1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList1.FlatAppearance.BorderSize = 0
        Me.SavedPicList1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList1.Image = My.Resources.Resources.application_add
        Me.SavedPicList1.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList1.Name = "SavedPicList1"
        Me.SavedPicList1.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList1.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList1, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PicReduc2)
        Me.GroupBox9.Controls.Add(Me.PicBoxNormal2)
        Me.GroupBox9.Controls.Add(Me.PictureListBox2)
        Me.GroupBox9.Controls.Add(Me.PicChngeSel2)
        Me.GroupBox9.Controls.Add(Me.Label951)
        Me.GroupBox9.Controls.Add(Me.Label952)
        Me.GroupBox9.Controls.Add(Me.Label953)
        Me.GroupBox9.Controls.Add(Me.PicListFont2)
        Me.GroupBox9.Controls.Add(Me.PicListTime2)
        Me.GroupBox9.Controls.Add(Me.PicSeladd2)
        Me.GroupBox9.Controls.Add(Me.Label955)
        Me.GroupBox9.Controls.Add(Me.PicSelSave2)
        Me.GroupBox9.Controls.Add(Me.Label956)
        Me.GroupBox9.Controls.Add(Me.PiclistboxLbQty2)
        Me.GroupBox9.Controls.Add(Me.savePiclist2)
        Me.GroupBox9.Controls.Add(Me.Label954)
        Me.GroupBox9.Controls.Add(Me.PicSelSubtr2)
        Me.GroupBox9.Controls.Add(Me.Label950)
        Me.GroupBox9.Controls.Add(Me.SavedPicList2)
        Me.GroupBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(4, 90)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox9.TabIndex = 1664
        Me.GroupBox9.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox9, "Picture options  for Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de f" & _
        "otografías para el Cuadro 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicReduc2
        '
        Me.PicReduc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc2.FlatAppearance.BorderSize = 0
        Me.PicReduc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc2.Image = My.Resources.Resources.arrow_left
        Me.PicReduc2.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc2.Name = "PicReduc2"
        Me.PicReduc2.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc2.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc2, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
        "s.")
        Me.PicReduc2.UseVisualStyleBackColor = True
        '
        'PicBoxNormal2
        '
        Me.PicBoxNormal2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal2.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal2.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal2.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal2.Name = "PicBoxNormal2"
        Me.PicBoxNormal2.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal2.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal2, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal2.UseVisualStyleBackColor = True
        Me.PicBoxNormal2.Visible = False
        '
        'PictureListBox2
        '
        Me.PictureListBox2.AllowDrop = True
        Me.PictureListBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox2.FormattingEnabled = True
        Me.PictureListBox2.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox2.Name = "PictureListBox2"
        Me.PictureListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox2.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox2.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.PictureListBox2, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vi" & _
        "ewed on Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicChngeSel2
        '
        Me.PicChngeSel2.AutoSize = True
        Me.PicChngeSel2.Enabled = False
        Me.PicChngeSel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel2.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel2.Name = "PicChngeSel2"
        Me.PicChngeSel2.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel2.TabIndex = 24
        Me.PicChngeSel2.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel2, "Seleccionar.")
        Me.PicChngeSel2.UseVisualStyleBackColor = True
        '
        'Label951
        '
        Me.Label951.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label951.AutoSize = True
        Me.Label951.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.ForeColor = System.Drawing.Color.White
        Me.Label951.Location = New System.Drawing.Point(93, 22)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(38, 13)
        Me.Label951.TabIndex = 1610
        Me.Label951.Text = "Timing"
        '
        'Label952
        '
        Me.Label952.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label952.AutoSize = True
        Me.Label952.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label952.Location = New System.Drawing.Point(482, 22)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(25, 13)
        Me.Label952.TabIndex = 97
        Me.Label952.Text = "Add"
        '
        'Label953
        '
        Me.Label953.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label953.AutoSize = True
        Me.Label953.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label953.Location = New System.Drawing.Point(533, 22)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(45, 13)
        Me.Label953.TabIndex = 1596
        Me.Label953.Text = "Remove"
        '
        'PicListFont2
        '
        Me.PicListFont2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont2.FlatAppearance.BorderSize = 0
        Me.PicListFont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont2.Image = My.Resources.Resources.font
        Me.PicListFont2.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont2.Name = "PicListFont2"
        Me.PicListFont2.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont2.TabIndex = 78
        Me.ToolTip2.SetToolTip(Me.PicListFont2, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont2.UseVisualStyleBackColor = True
        '
        'PicListTime2
        '
        Me.PicListTime2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime2.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime2.MaxLength = 4
        Me.PicListTime2.Name = "PicListTime2"
        Me.PicListTime2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicListTime2.TabIndex = 90
        Me.PicListTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime2, "Sequencia del tiempo.")
        '
        'PicSeladd2
        '
        Me.PicSeladd2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd2.FlatAppearance.BorderSize = 0
        Me.PicSeladd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd2.Image = My.Resources.Resources.add
        Me.PicSeladd2.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd2.Name = "PicSeladd2"
        Me.PicSeladd2.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd2.TabIndex = 48
        Me.ToolTip2.SetToolTip(Me.PicSeladd2, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed" & _
        " on Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 2.")
        Me.PicSeladd2.UseVisualStyleBackColor = True
        '
        'Label955
        '
        Me.Label955.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label955.AutoSize = True
        Me.Label955.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label955.Location = New System.Drawing.Point(598, 22)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(65, 13)
        Me.Label955.TabIndex = 67
        Me.Label955.Text = "Save Picture"
        '
        'PicSelSave2
        '
        Me.PicSelSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave2.FlatAppearance.BorderSize = 0
        Me.PicSelSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave2.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave2.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave2.Name = "PicSelSave2"
        Me.PicSelSave2.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave2.TabIndex = MOUSEEVENTF_MIDDLEDOWN
        Me.ToolTip2.SetToolTip(Me.PicSelSave2, "Guardar Selección.")
        Me.PicSelSave2.UseVisualStyleBackColor = True
        '
        'Label956
        '
        Me.Label956.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label956.AutoSize = True
        Me.Label956.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label956.Location = New System.Drawing.Point(754, 22)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(49, 13)
        Me.Label956.TabIndex = 1628
        Me.Label956.Text = "Load List"
        '
        'PiclistboxLbQty2
        '
        Me.PiclistboxLbQty2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty2.AutoSize = True
        Me.PiclistboxLbQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty2.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty2.Name = "PiclistboxLbQty2"
        Me.PiclistboxLbQty2.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty2.TabIndex = 103
        Me.PiclistboxLbQty2.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty2, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'savePiclist2
        '
        Me.savePiclist2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist2.FlatAppearance.BorderSize = 0
        Me.savePiclist2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist2.Image = My.Resources.Resources.page_save
        Me.savePiclist2.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist2.Name = "savePiclist2"
        Me.savePiclist2.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist2.TabIndex = 59
        Me.ToolTip2.SetToolTip(Me.savePiclist2, "Guardar el listado de selecciones.")
        Me.savePiclist2.UseVisualStyleBackColor = True
        '
        'Label954
        '
        Me.Label954.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label954.AutoSize = True
        Me.Label954.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label954.Location = New System.Drawing.Point(158, 22)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(48, 13)
        Me.Label954.TabIndex = 86
        Me.Label954.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicSelSubtr2
        '
        Me.PicSelSubtr2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr2.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr2.Image = My.Resources.Resources.minus
        Me.PicSelSubtr2.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr2.Name = "PicSelSubtr2"
        Me.PicSelSubtr2.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr2.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr2, "Remover Selección.")
        Me.PicSelSubtr2.UseVisualStyleBackColor = True
        '
        'Label950
        '
        Me.Label950.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label950.AutoSize = True
        Me.Label950.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.Location = New System.Drawing.Point(685, 22)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(48, 13)
        Me.Label950.TabIndex = 1650
        Me.Label950.Text = "Save List"
        '
        'SavedPicList2
        '
        Me.SavedPicList2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList2.FlatAppearance.BorderSize = 0
        Me.SavedPicList2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList2.Image = My.Resources.Resources.application_add
        Me.SavedPicList2.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList2.Name = "SavedPicList2"
        Me.SavedPicList2.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList2.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList2, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PicReduc3)
        Me.GroupBox8.Controls.Add(Me.PicBoxNormal3)
        Me.GroupBox8.Controls.Add(Me.Label944)
        Me.GroupBox8.Controls.Add(Me.PictureListBox3)
        Me.GroupBox8.Controls.Add(Me.PicChngeSel3)
        Me.GroupBox8.Controls.Add(Me.Label948)
        Me.GroupBox8.Controls.Add(Me.Label949)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolA)
        Me.GroupBox8.Controls.Add(Me.PicSelSave3)
        Me.GroupBox8.Controls.Add(Me.PicSeladd3)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolC)
        Me.GroupBox8.Controls.Add(Me.savePiclist3)
        Me.GroupBox8.Controls.Add(Me.PiclistboxLbQty3)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolB)
        Me.GroupBox8.Controls.Add(Me.PicListFont3)
        Me.GroupBox8.Controls.Add(Me.PicListTime3)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolH)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolD)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolF)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolG)
        Me.GroupBox8.Controls.Add(Me.viewlinecontrolE)
        Me.GroupBox8.Controls.Add(Me.Label947)
        Me.GroupBox8.Controls.Add(Me.Label945)
        Me.GroupBox8.Controls.Add(Me.PicSelSubtr3)
        Me.GroupBox8.Controls.Add(Me.Label946)
        Me.GroupBox8.Controls.Add(Me.Label943)
        Me.GroupBox8.Controls.Add(Me.SavedPicList3)
        Me.GroupBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(4, 145)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox8.TabIndex = 1663
        Me.GroupBox8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox8, "Picture options  for Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de f" & _
        "otografías para el Cuadro 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicReduc3
        '
        Me.PicReduc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc3.FlatAppearance.BorderSize = 0
        Me.PicReduc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc3.Image = My.Resources.Resources.arrow_left
        Me.PicReduc3.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc3.Name = "PicReduc3"
        Me.PicReduc3.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc3.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc3, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
        "s.")
        Me.PicReduc3.UseVisualStyleBackColor = True
        '
        'PicBoxNormal3
        '
        Me.PicBoxNormal3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal3.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal3.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal3.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal3.Name = "PicBoxNormal3"
        Me.PicBoxNormal3.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal3.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal3, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal3.UseVisualStyleBackColor = True
        Me.PicBoxNormal3.Visible = False
        '
        'Label944
        '
        Me.Label944.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label944.AutoSize = True
        Me.Label944.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label944.ForeColor = System.Drawing.Color.White
        Me.Label944.Location = New System.Drawing.Point(93, 22)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(38, 13)
        Me.Label944.TabIndex = 1610
        Me.Label944.Text = "Timing"
        '
        'PictureListBox3
        '
        Me.PictureListBox3.AllowDrop = True
        Me.PictureListBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox3.FormattingEnabled = True
        Me.PictureListBox3.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox3.Name = "PictureListBox3"
        Me.PictureListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox3.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox3.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.PictureListBox3, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vi" & _
        "ewed on Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 3.")
        '
        'PicChngeSel3
        '
        Me.PicChngeSel3.AutoSize = True
        Me.PicChngeSel3.Enabled = False
        Me.PicChngeSel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel3.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel3.Name = "PicChngeSel3"
        Me.PicChngeSel3.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel3.TabIndex = 25
        Me.PicChngeSel3.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel3, "Seleccionar.")
        Me.PicChngeSel3.UseVisualStyleBackColor = True
        '
        'Label948
        '
        Me.Label948.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label948.AutoSize = True
        Me.Label948.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.Location = New System.Drawing.Point(598, 22)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(65, 13)
        Me.Label948.TabIndex = 67
        Me.Label948.Text = "Save Picture"
        '
        'Label949
        '
        Me.Label949.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label949.AutoSize = True
        Me.Label949.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.Location = New System.Drawing.Point(754, 22)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(49, 13)
        Me.Label949.TabIndex = 1628
        Me.Label949.Text = "Load List"
        '
        'viewlinecontrolA
        '
        Me.viewlinecontrolA.BackColor = System.Drawing.Color.LightSlateGray
        Me.viewlinecontrolA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolA.Location = New System.Drawing.Point(225, 31)
        Me.viewlinecontrolA.Name = "viewlinecontrolA"
        Me.viewlinecontrolA.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolA.TabIndex = 924
        Me.viewlinecontrolA.UseVisualStyleBackColor = False
        Me.viewlinecontrolA.Visible = False
        '
        'PicSelSave3
        '
        Me.PicSelSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave3.FlatAppearance.BorderSize = 0
        Me.PicSelSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave3.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave3.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave3.Name = "PicSelSave3"
        Me.PicSelSave3.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave3.TabIndex = 33
        Me.ToolTip2.SetToolTip(Me.PicSelSave3, "Guardar Selección.")
        Me.PicSelSave3.UseVisualStyleBackColor = True
        '
        'PicSeladd3
        '
        Me.PicSeladd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd3.FlatAppearance.BorderSize = 0
        Me.PicSeladd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd3.Image = My.Resources.Resources.add
        Me.PicSeladd3.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd3.Name = "PicSeladd3"
        Me.PicSeladd3.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd3.TabIndex = 49
        Me.ToolTip2.SetToolTip(Me.PicSeladd3, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed" & _
        " on Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 3.")
        Me.PicSeladd3.UseVisualStyleBackColor = True
        '
        'viewlinecontrolC
        '
        Me.viewlinecontrolC.BackColor = System.Drawing.Color.CadetBlue
        Me.viewlinecontrolC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolC.Location = New System.Drawing.Point(270, 31)
        Me.viewlinecontrolC.Name = "viewlinecontrolC"
        Me.viewlinecontrolC.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolC.TabIndex = 1158
        Me.viewlinecontrolC.UseVisualStyleBackColor = False
        Me.viewlinecontrolC.Visible = False
        '
        'savePiclist3
        '
        Me.savePiclist3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist3.FlatAppearance.BorderSize = 0
        Me.savePiclist3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist3.Image = My.Resources.Resources.page_save
        Me.savePiclist3.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist3.Name = "savePiclist3"
        Me.savePiclist3.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist3.TabIndex = 60
        Me.ToolTip2.SetToolTip(Me.savePiclist3, "Guardar el listado de selecciones.")
        Me.savePiclist3.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty3
        '
        Me.PiclistboxLbQty3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty3.AutoSize = True
        Me.PiclistboxLbQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty3.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty3.Name = "PiclistboxLbQty3"
        Me.PiclistboxLbQty3.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty3.TabIndex = 104
        Me.PiclistboxLbQty3.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty3, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'viewlinecontrolB
        '
        Me.viewlinecontrolB.BackColor = System.Drawing.Color.SteelBlue
        Me.viewlinecontrolB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolB.Location = New System.Drawing.Point(247, 31)
        Me.viewlinecontrolB.Name = "viewlinecontrolB"
        Me.viewlinecontrolB.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolB.TabIndex = 1157
        Me.viewlinecontrolB.UseVisualStyleBackColor = False
        Me.viewlinecontrolB.Visible = False
        '
        'PicListFont3
        '
        Me.PicListFont3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont3.FlatAppearance.BorderSize = 0
        Me.PicListFont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont3.Image = My.Resources.Resources.font
        Me.PicListFont3.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont3.Name = "PicListFont3"
        Me.PicListFont3.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont3.TabIndex = 79
        Me.ToolTip2.SetToolTip(Me.PicListFont3, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont3.UseVisualStyleBackColor = True
        '
        'PicListTime3
        '
        Me.PicListTime3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime3.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime3.MaxLength = 4
        Me.PicListTime3.Name = "PicListTime3"
        Me.PicListTime3.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicListTime3.TabIndex = 91
        Me.PicListTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime3, "Sequencia del tiempo.")
        '
        'viewlinecontrolH
        '
        Me.viewlinecontrolH.BackColor = System.Drawing.Color.Coral
        Me.viewlinecontrolH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolH.Location = New System.Drawing.Point(380, 31)
        Me.viewlinecontrolH.Name = "viewlinecontrolH"
        Me.viewlinecontrolH.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolH.TabIndex = 1163
        Me.viewlinecontrolH.UseVisualStyleBackColor = False
        Me.viewlinecontrolH.Visible = False
        '
        'viewlinecontrolD
        '
        Me.viewlinecontrolD.BackColor = System.Drawing.Color.Bisque
        Me.viewlinecontrolD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolD.Location = New System.Drawing.Point(293, 31)
        Me.viewlinecontrolD.Name = "viewlinecontrolD"
        Me.viewlinecontrolD.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolD.TabIndex = 1159
        Me.viewlinecontrolD.UseVisualStyleBackColor = False
        Me.viewlinecontrolD.Visible = False
        '
        'viewlinecontrolF
        '
        Me.viewlinecontrolF.BackColor = System.Drawing.Color.MediumPurple
        Me.viewlinecontrolF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolF.Location = New System.Drawing.Point(340, 31)
        Me.viewlinecontrolF.Name = "viewlinecontrolF"
        Me.viewlinecontrolF.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolF.TabIndex = 1161
        Me.viewlinecontrolF.UseVisualStyleBackColor = False
        Me.viewlinecontrolF.Visible = False
        '
        'viewlinecontrolG
        '
        Me.viewlinecontrolG.BackColor = System.Drawing.Color.RosyBrown
        Me.viewlinecontrolG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolG.Location = New System.Drawing.Point(361, 31)
        Me.viewlinecontrolG.Name = "viewlinecontrolG"
        Me.viewlinecontrolG.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolG.TabIndex = 1162
        Me.viewlinecontrolG.UseVisualStyleBackColor = False
        Me.viewlinecontrolG.Visible = False
        '
        'viewlinecontrolE
        '
        Me.viewlinecontrolE.BackColor = System.Drawing.Color.SlateBlue
        Me.viewlinecontrolE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewlinecontrolE.Location = New System.Drawing.Point(316, 31)
        Me.viewlinecontrolE.Name = "viewlinecontrolE"
        Me.viewlinecontrolE.Size = New System.Drawing.Size(10, 12)
        Me.viewlinecontrolE.TabIndex = 1160
        Me.viewlinecontrolE.UseVisualStyleBackColor = False
        Me.viewlinecontrolE.Visible = False
        '
        'Label947
        '
        Me.Label947.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label947.AutoSize = True
        Me.Label947.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label947.Location = New System.Drawing.Point(158, 22)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(48, 13)
        Me.Label947.TabIndex = 86
        Me.Label947.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label945
        '
        Me.Label945.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label945.AutoSize = True
        Me.Label945.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label945.Location = New System.Drawing.Point(482, 22)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(25, 13)
        Me.Label945.TabIndex = 97
        Me.Label945.Text = "Add"
        '
        'PicSelSubtr3
        '
        Me.PicSelSubtr3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr3.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr3.Image = My.Resources.Resources.minus
        Me.PicSelSubtr3.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr3.Name = "PicSelSubtr3"
        Me.PicSelSubtr3.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr3.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr3, "Remover Selección.")
        Me.PicSelSubtr3.UseVisualStyleBackColor = True
        '
        'Label946
        '
        Me.Label946.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label946.AutoSize = True
        Me.Label946.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label946.Location = New System.Drawing.Point(533, 22)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(45, 13)
        Me.Label946.TabIndex = 1596
        Me.Label946.Text = "Remove"
        '
        'Label943
        '
        Me.Label943.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label943.AutoSize = True
        Me.Label943.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label943.Location = New System.Drawing.Point(685, 22)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(48, 13)
        Me.Label943.TabIndex = 1650
        Me.Label943.Text = "Save List"
        '
        'SavedPicList3
        '
        Me.SavedPicList3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList3.FlatAppearance.BorderSize = 0
        Me.SavedPicList3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList3.Image = My.Resources.Resources.application_add
        Me.SavedPicList3.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList3.Name = "SavedPicList3"
        Me.SavedPicList3.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList3.TabIndex = 1646
        Me.ToolTip2.SetToolTip(Me.SavedPicList3, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel42)
        Me.GroupBox6.Controls.Add(Me.PicReduc4)
        Me.GroupBox6.Controls.Add(Me.PicBoxNormal4)
        Me.GroupBox6.Controls.Add(Me.Label937)
        Me.GroupBox6.Controls.Add(Me.PictureListBox4)
        Me.GroupBox6.Controls.Add(Me.Label942)
        Me.GroupBox6.Controls.Add(Me.savePiclist4)
        Me.GroupBox6.Controls.Add(Me.PicSelSave4)
        Me.GroupBox6.Controls.Add(Me.PicSeladd4)
        Me.GroupBox6.Controls.Add(Me.PicChngeSel4)
        Me.GroupBox6.Controls.Add(Me.PiclistboxLbQty4)
        Me.GroupBox6.Controls.Add(Me.PicListFont4)
        Me.GroupBox6.Controls.Add(Me.PicListTime4)
        Me.GroupBox6.Controls.Add(Me.Label940)
        Me.GroupBox6.Controls.Add(Me.Label938)
        Me.GroupBox6.Controls.Add(Me.PicSelSubtr4)
        Me.GroupBox6.Controls.Add(Me.Label939)
        Me.GroupBox6.Controls.Add(Me.Label941)
        Me.GroupBox6.Controls.Add(Me.Label936)
        Me.GroupBox6.Controls.Add(Me.SavedPicList4)
        Me.GroupBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox6.TabIndex = 1662
        Me.GroupBox6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox6, "Picture options  for Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de f" & _
        "otografías para el Cuadro 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel42.ColumnCount = 4
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.02353!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.55903!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.32191!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.09554!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.SwitchContrlsFkeys1, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.KeyBControlsReset, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label1220, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.SwitchContrlsFkeys2, 1, 0)
        Me.TableLayoutPanel42.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(10, 12)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(0, 0)
        Me.TableLayoutPanel42.TabIndex = 1
        '
        'SwitchContrlsFkeys1
        '
        Me.SwitchContrlsFkeys1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SwitchContrlsFkeys1.AutoSize = True
        Me.SwitchContrlsFkeys1.BackColor = System.Drawing.Color.Black
        Me.SwitchContrlsFkeys1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SwitchContrlsFkeys1.ForeColor = System.Drawing.Color.White
        Me.SwitchContrlsFkeys1.Location = New System.Drawing.Point(4, 4)
        Me.SwitchContrlsFkeys1.Name = "SwitchContrlsFkeys1"
        Me.SwitchContrlsFkeys1.Size = New System.Drawing.Size(1, 1)
        Me.SwitchContrlsFkeys1.TabIndex = 1262
        Me.SwitchContrlsFkeys1.Text = "Keyboard Player Control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Players 1 - 2,  Main Player" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.SwitchContrlsFkeys1, "Activar funciones del reproductor 1, 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y el Principal, utilizando el teclado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SwitchContrlsFkeys1.UseVisualStyleBackColor = False
        '
        'KeyBControlsReset
        '
        Me.KeyBControlsReset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KeyBControlsReset.BackColor = System.Drawing.Color.Black
        Me.KeyBControlsReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyBControlsReset.Image = My.Resources.Resources.hand_point
        Me.KeyBControlsReset.Location = New System.Drawing.Point(6, 4)
        Me.KeyBControlsReset.Name = "KeyBControlsReset"
        Me.KeyBControlsReset.Size = New System.Drawing.Size(1, 1)
        Me.KeyBControlsReset.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.KeyBControlsReset.TabIndex = 1259
        Me.KeyBControlsReset.TabStop = False
        Me.ToolTip2.SetToolTip(Me.KeyBControlsReset, "Resetear todas las opciones.")
        '
        'Label1220
        '
        Me.Label1220.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1220.AutoSize = True
        Me.Label1220.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1220.ForeColor = System.Drawing.Color.White
        Me.Label1220.Location = New System.Drawing.Point(5, 1)
        Me.Label1220.Name = "Label1220"
        Me.Label1220.Size = New System.Drawing.Size(1, 1)
        Me.Label1220.TabIndex = 1260
        Me.Label1220.Text = "Reset all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'SwitchContrlsFkeys2
        '
        Me.SwitchContrlsFkeys2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SwitchContrlsFkeys2.AutoSize = True
        Me.SwitchContrlsFkeys2.BackColor = System.Drawing.Color.Black
        Me.SwitchContrlsFkeys2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.SwitchContrlsFkeys2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SwitchContrlsFkeys2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchContrlsFkeys2.ForeColor = System.Drawing.Color.White
        Me.SwitchContrlsFkeys2.Location = New System.Drawing.Point(5, 4)
        Me.SwitchContrlsFkeys2.Name = "SwitchContrlsFkeys2"
        Me.SwitchContrlsFkeys2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SwitchContrlsFkeys2.Size = New System.Drawing.Size(1, 1)
        Me.SwitchContrlsFkeys2.TabIndex = 1236
        Me.SwitchContrlsFkeys2.Text = "Keyboard Volume Fade In - Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for 2 Players, 8 Players,  Main Player"
        Me.ToolTip2.SetToolTip(Me.SwitchContrlsFkeys2, "Activar funciones de mixeo para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 1, 2 y el Principal, utilizando el Teclado." & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SwitchContrlsFkeys2.UseVisualStyleBackColor = False
        '
        'PicReduc4
        '
        Me.PicReduc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc4.FlatAppearance.BorderSize = 0
        Me.PicReduc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc4.Image = My.Resources.Resources.arrow_left
        Me.PicReduc4.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc4.Name = "PicReduc4"
        Me.PicReduc4.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc4.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.PicReduc4, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografía" & _
        "s.")
        Me.PicReduc4.UseVisualStyleBackColor = True
        '
        'PicBoxNormal4
        '
        Me.PicBoxNormal4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal4.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal4.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal4.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal4.Name = "PicBoxNormal4"
        Me.PicBoxNormal4.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal4.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal4, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal4.UseVisualStyleBackColor = True
        Me.PicBoxNormal4.Visible = False
        '
        'Label937
        '
        Me.Label937.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label937.AutoSize = True
        Me.Label937.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label937.ForeColor = System.Drawing.Color.White
        Me.Label937.Location = New System.Drawing.Point(93, 22)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(38, 13)
        Me.Label937.TabIndex = 1610
        Me.Label937.Text = "Timing"
        '
        'PictureListBox4
        '
        Me.PictureListBox4.AllowDrop = True
        Me.PictureListBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox4.FormattingEnabled = True
        Me.PictureListBox4.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox4.Name = "PictureListBox4"
        Me.PictureListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox4.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox4.TabIndex = 11
        Me.ToolTip2.SetToolTip(Me.PictureListBox4, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vi" & _
        "ewed on Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 4.")
        '
        'Label942
        '
        Me.Label942.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label942.AutoSize = True
        Me.Label942.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label942.Location = New System.Drawing.Point(754, 22)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(49, 13)
        Me.Label942.TabIndex = 1628
        Me.Label942.Text = "Load List"
        '
        'savePiclist4
        '
        Me.savePiclist4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist4.FlatAppearance.BorderSize = 0
        Me.savePiclist4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist4.Image = My.Resources.Resources.page_save
        Me.savePiclist4.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist4.Name = "savePiclist4"
        Me.savePiclist4.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist4.TabIndex = 61
        Me.ToolTip2.SetToolTip(Me.savePiclist4, "Guardar el listado de selecciones.")
        Me.savePiclist4.UseVisualStyleBackColor = True
        '
        'PicSelSave4
        '
        Me.PicSelSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave4.FlatAppearance.BorderSize = 0
        Me.PicSelSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave4.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave4.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave4.Name = "PicSelSave4"
        Me.PicSelSave4.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave4.TabIndex = 34
        Me.ToolTip2.SetToolTip(Me.PicSelSave4, "Guardar Selección.")
        Me.PicSelSave4.UseVisualStyleBackColor = True
        '
        'PicSeladd4
        '
        Me.PicSeladd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd4.FlatAppearance.BorderSize = 0
        Me.PicSeladd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd4.Image = My.Resources.Resources.add
        Me.PicSeladd4.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd4.Name = "PicSeladd4"
        Me.PicSeladd4.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd4.TabIndex = 50
        Me.ToolTip2.SetToolTip(Me.PicSeladd4, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed" & _
        " on Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizará en el Cuadro de Fotografía 4.")
        Me.PicSeladd4.UseVisualStyleBackColor = True
        '
        'PicChngeSel4
        '
        Me.PicChngeSel4.AutoSize = True
        Me.PicChngeSel4.Enabled = False
        Me.PicChngeSel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel4.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel4.Name = "PicChngeSel4"
        Me.PicChngeSel4.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel4.TabIndex = 26
        Me.PicChngeSel4.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel4, "Seleccionar.")
        Me.PicChngeSel4.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty4
        '
        Me.PiclistboxLbQty4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty4.AutoSize = True
        Me.PiclistboxLbQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty4.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty4.Name = "PiclistboxLbQty4"
        Me.PiclistboxLbQty4.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty4.TabIndex = 105
        Me.PiclistboxLbQty4.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty4, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont4
        '
        Me.PicListFont4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont4.FlatAppearance.BorderSize = 0
        Me.PicListFont4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont4.Image = My.Resources.Resources.font
        Me.PicListFont4.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont4.Name = "PicListFont4"
        Me.PicListFont4.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont4.TabIndex = 80
        Me.ToolTip2.SetToolTip(Me.PicListFont4, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont4.UseVisualStyleBackColor = True
        '
        'PicListTime4
        '
        Me.PicListTime4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime4.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime4.MaxLength = 4
        Me.PicListTime4.Name = "PicListTime4"
    End Sub
End Class
