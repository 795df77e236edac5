Option Compare Text

Partial Class collage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PicSeladd1
        '
        Me.PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd1.Image = My.Resources.Resources.add
        Me.PicSeladd1.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd1.Name = "PicSeladd1"
        Me.PicSeladd1.Size = New System.Drawing.Size(18, 17)
        Me.PicSeladd1.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.PicSeladd1, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft. _
                VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "1.")
        Me.PicSeladd1.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(121, 28)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 13)
        Me.Label109.TabIndex = 86
        Me.Label109.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label110
        '
        Me.Label110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label110.AutoSize = True
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label110.Location = New System.Drawing.Point(633, 39)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 13)
        Me.Label110.TabIndex = 67
        Me.Label110.Text = "Save List"
        '
        'Label111
        '
        Me.Label111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label111.AutoSize = True
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label111.Location = New System.Drawing.Point(713, 41)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(49, 13)
        Me.Label111.TabIndex = 1628
        Me.Label111.Text = "Load List"
        '
        'PiclistboxLbQty1
        '
        Me.PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty1.AutoSize = True
        Me.PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty1.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        Me.PiclistboxLbQty1.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty1.TabIndex = 102
        Me.PiclistboxLbQty1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty1, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad " & _
                "de Selecciones.")
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PictureListBox2)
        Me.GroupBox14.Controls.Add(Me.PicReduc2)
        Me.GroupBox14.Controls.Add(Me.PicBoxNormal2)
        Me.GroupBox14.Controls.Add(Me.SavedPicList2)
        Me.GroupBox14.Controls.Add(Me.Label98)
        Me.GroupBox14.Controls.Add(Me.PicSelSubtr2)
        Me.GroupBox14.Controls.Add(Me.Label99)
        Me.GroupBox14.Controls.Add(Me.Label100)
        Me.GroupBox14.Controls.Add(Me.PicChngeSel2)
        Me.GroupBox14.Controls.Add(Me.Label101)
        Me.GroupBox14.Controls.Add(Me.Label102)
        Me.GroupBox14.Controls.Add(Me.PicListTime2)
        Me.GroupBox14.Controls.Add(Me.Label103)
        Me.GroupBox14.Controls.Add(Me.PicListFont2)
        Me.GroupBox14.Controls.Add(Me.PicSeladd2)
        Me.GroupBox14.Controls.Add(Me.savePiclist2)
        Me.GroupBox14.Controls.Add(Me.Label104)
        Me.GroupBox14.Controls.Add(Me.PiclistboxLbQty2)
        Me.GroupBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(11, 71)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox14.TabIndex = 1657
        Me.GroupBox14.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox14, "Picture options  for Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de fotografias para el Cuadro 2.")
        '
        'PictureListBox2
        '
        Me.PictureListBox2.AllowDrop = True
        Me.PictureListBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox2.FormattingEnabled = True
        Me.PictureListBox2.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox2.Name = "PictureListBox2"
        Me.PictureListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox2.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox2.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.PictureListBox2, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "2.")
        '
        'PicReduc2
        '
        Me.PicReduc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc2.FlatAppearance.BorderSize = 0
        Me.PicReduc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc2.Image = My.Resources.Resources.arrow_left
        Me.PicReduc2.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc2.Name = "PicReduc2"
        Me.PicReduc2.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc2.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc2, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicReduc2.UseVisualStyleBackColor = True
        '
        'PicBoxNormal2
        '
        Me.PicBoxNormal2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal2.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal2.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal2.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal2.Name = "PicBoxNormal2"
        Me.PicBoxNormal2.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal2.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal2, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotogra" & _
                "fías.")
        Me.PicBoxNormal2.UseVisualStyleBackColor = True
        Me.PicBoxNormal2.Visible = False
        '
        'SavedPicList2
        '
        Me.SavedPicList2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList2.FlatAppearance.BorderSize = 0
        Me.SavedPicList2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList2.Image = My.Resources.Resources.add
        Me.SavedPicList2.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList2.Name = "SavedPicList2"
        Me.SavedPicList2.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList2.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList2, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList2.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(43, 38)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 1610
        Me.Label98.Text = "Timing"
        '
        'PicSelSubtr2
        '
        Me.PicSelSubtr2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr2.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr2.Image = My.Resources.Resources.minus
        Me.PicSelSubtr2.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr2.Name = "PicSelSubtr2"
        Me.PicSelSubtr2.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr2.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr2, "Remover selección.")
        Me.PicSelSubtr2.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.AutoSize = True
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label99.Location = New System.Drawing.Point(633, 18)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(25, 13)
        Me.Label99.TabIndex = 97
        Me.Label99.Text = "Add"
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(713, 18)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(45, 13)
        Me.Label100.TabIndex = 1596
        Me.Label100.Text = "Remove"
        '
        'PicChngeSel2
        '
        Me.PicChngeSel2.AutoSize = True
        Me.PicChngeSel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel2.Enabled = False
        Me.PicChngeSel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel2.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel2.Name = "PicChngeSel2"
        Me.PicChngeSel2.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel2.TabIndex = 24
        Me.PicChngeSel2.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel2, "Seleccionar.")
        Me.PicChngeSel2.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(556, 29)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(0, 13)
        Me.Label101.TabIndex = 98
        '
        'Label102
        '
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(121, 28)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(48, 13)
        Me.Label102.TabIndex = 86
        Me.Label102.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicListTime2
        '
        Me.PicListTime2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime2.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime2.MaxLength = 4
        Me.PicListTime2.Name = "PicListTime2"
        Me.PicListTime2.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime2.TabIndex = 90
        Me.PicListTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime2, "Sequencia de tiempo.")
        '
        'Label103
        '
        Me.Label103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label103.AutoSize = True
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label103.Location = New System.Drawing.Point(633, 39)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(48, 13)
        Me.Label103.TabIndex = 67
        Me.Label103.Text = "Save List"
        '
        'PicListFont2
        '
        Me.PicListFont2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont2.FlatAppearance.BorderSize = 0
        Me.PicListFont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont2.Image = My.Resources.Resources.font
        Me.PicListFont2.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont2.Name = "PicListFont2"
        Me.PicListFont2.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont2.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.PicListFont2, "Tamaño y estilo de la letra.")
        Me.PicListFont2.UseVisualStyleBackColor = True
        '
        'PicSeladd2
        '
        Me.PicSeladd2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd2.FlatAppearance.BorderSize = 0
        Me.PicSeladd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd2.Image = My.Resources.Resources.add
        Me.PicSeladd2.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd2.Name = "PicSeladd2"
        Me.PicSeladd2.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd2.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.PicSeladd2, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft. _
                VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "2.")
        Me.PicSeladd2.UseVisualStyleBackColor = True
        '
        'savePiclist2
        '
        Me.savePiclist2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist2.FlatAppearance.BorderSize = 0
        Me.savePiclist2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist2.Image = My.Resources.Resources.page_save
        Me.savePiclist2.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist2.Name = "savePiclist2"
        Me.savePiclist2.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist2.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.savePiclist2, "Guardar el listado de selecciones.")
        Me.savePiclist2.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(713, 41)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(49, 13)
        Me.Label104.TabIndex = 1628
        Me.Label104.Text = "Load List"
        '
        'PiclistboxLbQty2
        '
        Me.PiclistboxLbQty2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty2.AutoSize = True
        Me.PiclistboxLbQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty2.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty2.Name = "PiclistboxLbQty2"
        Me.PiclistboxLbQty2.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty2.TabIndex = 103
        Me.PiclistboxLbQty2.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty2, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad " & _
                "de Selecciones.")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PictureListBox3)
        Me.GroupBox13.Controls.Add(Me.PicReduc3)
        Me.GroupBox13.Controls.Add(Me.PicBoxNormal3)
        Me.GroupBox13.Controls.Add(Me.SavedPicList3)
        Me.GroupBox13.Controls.Add(Me.Label91)
        Me.GroupBox13.Controls.Add(Me.Label92)
        Me.GroupBox13.Controls.Add(Me.PicSelSubtr3)
        Me.GroupBox13.Controls.Add(Me.Label93)
        Me.GroupBox13.Controls.Add(Me.Label94)
        Me.GroupBox13.Controls.Add(Me.Label95)
        Me.GroupBox13.Controls.Add(Me.Label96)
        Me.GroupBox13.Controls.Add(Me.PicChngeSel3)
        Me.GroupBox13.Controls.Add(Me.Label97)
        Me.GroupBox13.Controls.Add(Me.PicSeladd3)
        Me.GroupBox13.Controls.Add(Me.PiclistboxLbQty3)
        Me.GroupBox13.Controls.Add(Me.savePiclist3)
        Me.GroupBox13.Controls.Add(Me.PicListFont3)
        Me.GroupBox13.Controls.Add(Me.PicListTime3)
        Me.GroupBox13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(10, 141)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox13.TabIndex = 1656
        Me.GroupBox13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox13, "Picture options  for Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de fotografias para el Cuadro 3.")
        '
        'PictureListBox3
        '
        Me.PictureListBox3.AllowDrop = True
        Me.PictureListBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox3.FormattingEnabled = True
        Me.PictureListBox3.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox3.Name = "PictureListBox3"
        Me.PictureListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox3.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox3.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.PictureListBox3, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "3.")
        '
        'PicReduc3
        '
        Me.PicReduc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc3.FlatAppearance.BorderSize = 0
        Me.PicReduc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc3.Image = My.Resources.Resources.arrow_left
        Me.PicReduc3.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc3.Name = "PicReduc3"
        Me.PicReduc3.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc3.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc3, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicReduc3.UseVisualStyleBackColor = True
        '
        'PicBoxNormal3
        '
        Me.PicBoxNormal3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal3.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal3.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal3.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal3.Name = "PicBoxNormal3"
        Me.PicBoxNormal3.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal3.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal3, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotogra" & _
                "fías.")
        Me.PicBoxNormal3.UseVisualStyleBackColor = True
        Me.PicBoxNormal3.Visible = False
        '
        'SavedPicList3
        '
        Me.SavedPicList3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList3.FlatAppearance.BorderSize = 0
        Me.SavedPicList3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList3.Image = My.Resources.Resources.add
        Me.SavedPicList3.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList3.Name = "SavedPicList3"
        Me.SavedPicList3.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList3.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList3, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList3.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(43, 38)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(38, 13)
        Me.Label91.TabIndex = 1610
        Me.Label91.Text = "Timing"
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label92.AutoSize = True
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label92.Location = New System.Drawing.Point(633, 18)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(25, 13)
        Me.Label92.TabIndex = 97
        Me.Label92.Text = "Add"
        '
        'PicSelSubtr3
        '
        Me.PicSelSubtr3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr3.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr3.Image = My.Resources.Resources.minus
        Me.PicSelSubtr3.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr3.Name = "PicSelSubtr3"
        Me.PicSelSubtr3.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr3.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr3, "Remover selección.")
        Me.PicSelSubtr3.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(713, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 13)
        Me.Label93.TabIndex = 1596
        Me.Label93.Text = "Remove"
        '
        'Label94
        '
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(556, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(0, 13)
        Me.Label94.TabIndex = 98
        '
        'Label95
        '
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(121, 28)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 13)
        Me.Label95.TabIndex = 86
        Me.Label95.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label96
        '
        Me.Label96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label96.AutoSize = True
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label96.Location = New System.Drawing.Point(633, 39)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(48, 13)
        Me.Label96.TabIndex = 67
        Me.Label96.Text = "Save List"
        '
        'PicChngeSel3
        '
        Me.PicChngeSel3.AutoSize = True
        Me.PicChngeSel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel3.Enabled = False
        Me.PicChngeSel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel3.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel3.Name = "PicChngeSel3"
        Me.PicChngeSel3.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel3.TabIndex = 25
        Me.PicChngeSel3.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel3, "Seleccionar.")
        Me.PicChngeSel3.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(713, 41)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(49, 13)
        Me.Label97.TabIndex = 1628
        Me.Label97.Text = "Load List"
        '
        'PicSeladd3
        '
        Me.PicSeladd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd3.FlatAppearance.BorderSize = 0
        Me.PicSeladd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd3.Image = My.Resources.Resources.add
        Me.PicSeladd3.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd3.Name = "PicSeladd3"
        Me.PicSeladd3.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd3.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.PicSeladd3, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft. _
                VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "3.")
        Me.PicSeladd3.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty3
        '
        Me.PiclistboxLbQty3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty3.AutoSize = True
        Me.PiclistboxLbQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty3.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty3.Name = "PiclistboxLbQty3"
        Me.PiclistboxLbQty3.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty3.TabIndex = 104
        Me.PiclistboxLbQty3.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty3, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad " & _
                "de Selecciones.")
        '
        'savePiclist3
        '
        Me.savePiclist3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist3.FlatAppearance.BorderSize = 0
        Me.savePiclist3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist3.Image = My.Resources.Resources.page_save
        Me.savePiclist3.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist3.Name = "savePiclist3"
        Me.savePiclist3.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist3.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.savePiclist3, "Guardar el listado de selecciones.")
        Me.savePiclist3.UseVisualStyleBackColor = True
        '
        'PicListFont3
        '
        Me.PicListFont3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont3.FlatAppearance.BorderSize = 0
        Me.PicListFont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont3.Image = My.Resources.Resources.font
        Me.PicListFont3.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont3.Name = "PicListFont3"
        Me.PicListFont3.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont3.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.PicListFont3, "Tamaño y estilo de la letra.")
        Me.PicListFont3.UseVisualStyleBackColor = True
        '
        'PicListTime3
        '
        Me.PicListTime3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime3.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime3.MaxLength = 4
        Me.PicListTime3.Name = "PicListTime3"
        Me.PicListTime3.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime3.TabIndex = 91
        Me.PicListTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime3, "Sequencia de tiempo.")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PictureListBox4)
        Me.GroupBox12.Controls.Add(Me.PicReduc4)
        Me.GroupBox12.Controls.Add(Me.PicBoxNormal4)
        Me.GroupBox12.Controls.Add(Me.SavedPicList4)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.Label85)
        Me.GroupBox12.Controls.Add(Me.Label86)
        Me.GroupBox12.Controls.Add(Me.PicSelSubtr4)
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.Label90)
        Me.GroupBox12.Controls.Add(Me.PiclistboxLbQty4)
        Me.GroupBox12.Controls.Add(Me.PicSeladd4)
        Me.GroupBox12.Controls.Add(Me.PicChngeSel4)
        Me.GroupBox12.Controls.Add(Me.savePiclist4)
        Me.GroupBox12.Controls.Add(Me.PicListFont4)
        Me.GroupBox12.Controls.Add(Me.PicListTime4)
        Me.GroupBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(10, 211)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox12.TabIndex = 1655
        Me.GroupBox12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox12, "Picture options  for Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de fotografias para el Cuadro 4.")
        '
        'PictureListBox4
        '
        Me.PictureListBox4.AllowDrop = True
        Me.PictureListBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox4.FormattingEnabled = True
        Me.PictureListBox4.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox4.Name = "PictureListBox4"
        Me.PictureListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox4.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox4.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.PictureListBox4, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "4.")
        '
        'PicReduc4
        '
        Me.PicReduc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc4.FlatAppearance.BorderSize = 0
        Me.PicReduc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc4.Image = My.Resources.Resources.arrow_left
        Me.PicReduc4.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc4.Name = "PicReduc4"
        Me.PicReduc4.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc4.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc4, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicReduc4.UseVisualStyleBackColor = True
        '
        'PicBoxNormal4
        '
        Me.PicBoxNormal4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal4.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal4.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal4.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal4.Name = "PicBoxNormal4"
        Me.PicBoxNormal4.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal4.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal4, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotogra" & _
                "fías.")
        Me.PicBoxNormal4.UseVisualStyleBackColor = True
        Me.PicBoxNormal4.Visible = False
        '
        'SavedPicList4
        '
        Me.SavedPicList4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList4.FlatAppearance.BorderSize = 0
        Me.SavedPicList4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList4.Image = My.Resources.Resources.add
        Me.SavedPicList4.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList4.Name = "SavedPicList4"
        Me.SavedPicList4.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList4.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList4, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList4.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(43, 38)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 13)
        Me.Label84.TabIndex = 1610
        Me.Label84.Text = "Timing"
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label85.AutoSize = True
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label85.Location = New System.Drawing.Point(633, 18)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(25, 13)
        Me.Label85.TabIndex = 97
        Me.Label85.Text = "Add"
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(713, 18)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 13)
        Me.Label86.TabIndex = 1596
        Me.Label86.Text = "Remove"
        '
        'PicSelSubtr4
        '
        Me.PicSelSubtr4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr4.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr4.Image = My.Resources.Resources.minus
        Me.PicSelSubtr4.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr4.Name = "PicSelSubtr4"
        Me.PicSelSubtr4.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr4.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr4, "Remover selección.")
        Me.PicSelSubtr4.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(556, 29)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(0, 13)
        Me.Label87.TabIndex = 98
        '
        'Label88
        '
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(121, 28)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 13)
        Me.Label88.TabIndex = 86
        Me.Label88.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label89.Location = New System.Drawing.Point(633, 39)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 13)
        Me.Label89.TabIndex = 67
        Me.Label89.Text = "Save List"
        '
        'Label90
        '
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(713, 41)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(49, 13)
        Me.Label90.TabIndex = 1628
        Me.Label90.Text = "Load List"
        '
        'PiclistboxLbQty4
        '
        Me.PiclistboxLbQty4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty4.AutoSize = True
        Me.PiclistboxLbQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty4.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty4.Name = "PiclistboxLbQty4"
        Me.PiclistboxLbQty4.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty4.TabIndex = 105
        Me.PiclistboxLbQty4.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty4, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad " & _
                "de Selecciones.")
        '
        'PicSeladd4
        '
        Me.PicSeladd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd4.FlatAppearance.BorderSize = 0
        Me.PicSeladd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd4.Image = My.Resources.Resources.add
        Me.PicSeladd4.Location = New System.Drawing.Point(611, 14)
        Me.PicSeladd4.Name = "PicSeladd4"
        Me.PicSeladd4.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd4.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.PicSeladd4, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir selecciones de fotografías." & Global.Microsoft. _
                VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "4.")
        Me.PicSeladd4.UseVisualStyleBackColor = True
        '
        'PicChngeSel4
        '
        Me.PicChngeSel4.AutoSize = True
        Me.PicChngeSel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel4.Enabled = False
        Me.PicChngeSel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel4.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel4.Name = "PicChngeSel4"
        Me.PicChngeSel4.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel4.TabIndex = 26
        Me.PicChngeSel4.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel4, "Seleccionar.")
        Me.PicChngeSel4.UseVisualStyleBackColor = True
        '
        'savePiclist4
        '
        Me.savePiclist4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist4.FlatAppearance.BorderSize = 0
        Me.savePiclist4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist4.Image = My.Resources.Resources.page_save
        Me.savePiclist4.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist4.Name = "savePiclist4"
        Me.savePiclist4.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist4.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.savePiclist4, "Guardar el listado de selecciones.")
        Me.savePiclist4.UseVisualStyleBackColor = True
        '
        'PicListFont4
        '
        Me.PicListFont4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont4.FlatAppearance.BorderSize = 0
        Me.PicListFont4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont4.Image = My.Resources.Resources.font
        Me.PicListFont4.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont4.Name = "PicListFont4"
        Me.PicListFont4.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont4.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.PicListFont4, "Tamaño y estilo de la letra.")
        Me.PicListFont4.UseVisualStyleBackColor = True
        '
        'PicListTime4
        '
        Me.PicListTime4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime4.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime4.MaxLength = 4
        Me.PicListTime4.Name = "PicListTime4"
        Me.PicListTime4.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime4.TabIndex = 92
        Me.PicListTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime4, "Sequencia de tiempo.")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PictureListBox5)
        Me.GroupBox11.Controls.Add(Me.PicReduc5)
        Me.GroupBox11.Controls.Add(Me.PicBoxNormal5)
        Me.GroupBox11.Controls.Add(Me.SavedPicList5)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.Label80)
        Me.GroupBox11.Controls.Add(Me.PicSelSubtr5)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Controls.Add(Me.Label83)
        Me.GroupBox11.Controls.Add(Me.PiclistboxLbQty5)
        Me.GroupBox11.Controls.Add(Me.PicSeladd5)
        Me.GroupBox11.Controls.Add(Me.savePiclist5)
        Me.GroupBox11.Controls.Add(Me.PicListFont5)
        Me.GroupBox11.Controls.Add(Me.PicChngeSel5)
        Me.GroupBox11.Controls.Add(Me.PicListTime5)
        Me.GroupBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(10, 281)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox11.TabIndex = 1654
        Me.GroupBox11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox11, "Picture options  for Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de fotografias para el Cuadro 5.")
        '
        'PictureListBox5
        '
        Me.PictureListBox5.AllowDrop = True
        Me.PictureListBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox5.FormattingEnabled = True
        Me.PictureListBox5.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox5.Name = "PictureListBox5"
        Me.PictureListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox5.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox5.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.PictureListBox5, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "5.")
        '
        'PicReduc5
        '
        Me.PicReduc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc5.FlatAppearance.BorderSize = 0
        Me.PicReduc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc5.Image = My.Resources.Resources.arrow_left
        Me.PicReduc5.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc5.Name = "PicReduc5"
        Me.PicReduc5.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc5.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc5, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicReduc5.UseVisualStyleBackColor = True
        '
        'PicBoxNormal5
        '
        Me.PicBoxNormal5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal5.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal5.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal5.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal5.Name = "PicBoxNormal5"
        Me.PicBoxNormal5.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal5.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal5, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotogra" & _
                "fías.")
        Me.PicBoxNormal5.UseVisualStyleBackColor = True
        Me.PicBoxNormal5.Visible = False
        '
        'SavedPicList5
        '
        Me.SavedPicList5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList5.FlatAppearance.BorderSize = 0
        Me.SavedPicList5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList5.Image = My.Resources.Resources.add
        Me.SavedPicList5.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList5.Name = "SavedPicList5"
        Me.SavedPicList5.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList5.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList5, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList5.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(43, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 1610
        Me.Label77.Text = "Timing"
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label78.AutoSize = True
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label78.Location = New System.Drawing.Point(633, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(25, 13)
        Me.Label78.TabIndex = 97
        Me.Label78.Text = "Add"
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(713, 18)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 13)
        Me.Label79.TabIndex = 1596
        Me.Label79.Text = "Remove"
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(556, 29)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(0, 13)
        Me.Label80.TabIndex = 98
        '
        'PicSelSubtr5
        '
        Me.PicSelSubtr5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr5.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr5.Image = My.Resources.Resources.minus
        Me.PicSelSubtr5.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr5.Name = "PicSelSubtr5"
        Me.PicSelSubtr5.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr5.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr5, "Remover selección.")
        Me.PicSelSubtr5.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(121, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(48, 13)
        Me.Label81.TabIndex = 86
        Me.Label81.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label82.AutoSize = True
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label82.Location = New System.Drawing.Point(633, 39)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(48, 13)
        Me.Label82.TabIndex = 67
        Me.Label82.Text = "Save List"
        '
        'Label83
        '
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(713, 41)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(49, 13)
        Me.Label83.TabIndex = 1628
        Me.Label83.Text = "Load List"
        '
        'PiclistboxLbQty5
        '
        Me.PiclistboxLbQty5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty5.AutoSize = True
        Me.PiclistboxLbQty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty5.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty5.Name = "PiclistboxLbQty5"
        Me.PiclistboxLbQty5.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty5.TabIndex = 106
        Me.PiclistboxLbQty5.Text = "0"
    End Sub

End Class
