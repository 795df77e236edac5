Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.PicWidgNormal8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicWidgNormal8.Image = My.Resources.Resources.arrow_right
        Me.PicWidgNormal8.Location = New System.Drawing.Point(817, 18)
        Me.PicWidgNormal8.Name = "PicWidgNormal8"
        Me.PicWidgNormal8.Size = New System.Drawing.Size(18, 18)
        Me.PicWidgNormal8.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.PicWidgNormal8, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicWidgNormal8.UseVisualStyleBackColor = True
        Me.PicWidgNormal8.Visible = False
        '
        'Label1020
        '
        Me.Label1020.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1020.AutoSize = True
        Me.Label1020.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1020.ForeColor = System.Drawing.Color.White
        Me.Label1020.Location = New System.Drawing.Point(93, 22)
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Size = New System.Drawing.Size(38, 13)
        Me.Label1020.TabIndex = 1610
        Me.Label1020.Text = "Timing"
        '
        'Label1021
        '
        Me.Label1021.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1021.AutoSize = True
        Me.Label1021.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1021.Location = New System.Drawing.Point(482, 22)
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Size = New System.Drawing.Size(25, 13)
        Me.Label1021.TabIndex = 97
        Me.Label1021.Text = "Add"
        '
        'Label1022
        '
        Me.Label1022.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1022.AutoSize = True
        Me.Label1022.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1022.Location = New System.Drawing.Point(533, 22)
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Size = New System.Drawing.Size(45, 13)
        Me.Label1022.TabIndex = 1596
        Me.Label1022.Text = "Remove"
        '
        'Label1024
        '
        Me.Label1024.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1024.AutoSize = True
        Me.Label1024.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1024.Location = New System.Drawing.Point(598, 22)
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Size = New System.Drawing.Size(65, 13)
        Me.Label1024.TabIndex = 67
        Me.Label1024.Text = "Save Picture"
        '
        'WidgPicSubtr8
        '
        Me.WidgPicSubtr8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSubtr8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSubtr8.FlatAppearance.BorderSize = 0
        Me.WidgPicSubtr8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSubtr8.Image = My.Resources.Resources.minus
        Me.WidgPicSubtr8.Location = New System.Drawing.Point(512, 18)
        Me.WidgPicSubtr8.Name = "WidgPicSubtr8"
        Me.WidgPicSubtr8.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicSubtr8.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.WidgPicSubtr8, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicSubtr8.UseVisualStyleBackColor = True
        '
        'WidgPicSave8
        '
        Me.WidgPicSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicSave8.FlatAppearance.BorderSize = 0
        Me.WidgPicSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicSave8.Image = My.Resources.Resources.drive_disk
        Me.WidgPicSave8.Location = New System.Drawing.Point(580, 20)
        Me.WidgPicSave8.Name = "WidgPicSave8"
        Me.WidgPicSave8.Size = New System.Drawing.Size(15, 15)
        Me.WidgPicSave8.TabIndex = 38
        Me.ToolTip2.SetToolTip(Me.WidgPicSave8, "Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Selección.")
        Me.WidgPicSave8.UseVisualStyleBackColor = True
        '
        'WidgPicAdd8
        '
        Me.WidgPicAdd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgPicAdd8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgPicAdd8.FlatAppearance.BorderSize = 0
        Me.WidgPicAdd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgPicAdd8.Image = My.Resources.Resources.add
        Me.WidgPicAdd8.Location = New System.Drawing.Point(462, 18)
        Me.WidgPicAdd8.Name = "WidgPicAdd8"
        Me.WidgPicAdd8.Size = New System.Drawing.Size(18, 18)
        Me.WidgPicAdd8.TabIndex = 54
        Me.ToolTip2.SetToolTip(Me.WidgPicAdd8, "Add Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on the External Screen W" & _
                "idget 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en la Applicación Widget 8 de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgPicAdd8.UseVisualStyleBackColor = True
        '
        'WidgCount8
        '
        Me.WidgCount8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgCount8.AutoSize = True
        Me.WidgCount8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgCount8.Location = New System.Drawing.Point(409, 21)
        Me.WidgCount8.Name = "WidgCount8"
        Me.WidgCount8.Size = New System.Drawing.Size(13, 13)
        Me.WidgCount8.TabIndex = 109
        Me.WidgCount8.Text = "0"
        '
        'Widgfont8
        '
        Me.Widgfont8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Widgfont8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Widgfont8.FlatAppearance.BorderSize = 0
        Me.Widgfont8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Widgfont8.Image = My.Resources.Resources.font
        Me.Widgfont8.Location = New System.Drawing.Point(143, 20)
        Me.Widgfont8.Name = "Widgfont8"
        Me.Widgfont8.Size = New System.Drawing.Size(15, 15)
        Me.Widgfont8.TabIndex = 84
        Me.ToolTip2.SetToolTip(Me.Widgfont8, "Change Selections List Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Widgfont8.UseVisualStyleBackColor = True
        '
        'widgtme8
        '
        Me.widgtme8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.widgtme8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.widgtme8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widgtme8.Location = New System.Drawing.Point(58, 18)
        Me.widgtme8.MaxLength = 4
        Me.widgtme8.Name = "widgtme8"
        Me.widgtme8.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.widgtme8.TabIndex = 96
        Me.widgtme8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WidgSelect8
        '
        Me.WidgSelect8.AutoSize = True
        Me.WidgSelect8.Enabled = False
        Me.WidgSelect8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelect8.Location = New System.Drawing.Point(6, 19)
        Me.WidgSelect8.Name = "WidgSelect8"
        Me.WidgSelect8.Size = New System.Drawing.Size(52, 17)
        Me.WidgSelect8.TabIndex = 30
        Me.WidgSelect8.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.WidgSelect8.UseVisualStyleBackColor = True
        '
        'Label1023
        '
        Me.Label1023.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1023.AutoSize = True
        Me.Label1023.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1023.Location = New System.Drawing.Point(158, 22)
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Size = New System.Drawing.Size(48, 13)
        Me.Label1023.TabIndex = 86
        Me.Label1023.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.TabPage45)
        Me.TabControl12.Controls.Add(Me.TabPage56)
        Me.TabControl12.Controls.Add(Me.TabPage68)
        Me.TabControl12.Location = New System.Drawing.Point(4, 484)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(844, 77)
        Me.TabControl12.TabIndex = 1667
        '
        'TabPage45
        '
        Me.TabPage45.BackColor = System.Drawing.Color.Black
        Me.TabPage45.Controls.Add(Me.ActivateDSound)
        Me.TabPage45.Controls.Add(Me.WidgClose)
        Me.TabPage45.Controls.Add(Me.Label898)
        Me.TabPage45.Controls.Add(Me.WidgSelectRndmChk)
        Me.TabPage45.Controls.Add(Me.ResetAllWidgets)
        Me.TabPage45.Controls.Add(Me.WidgActivation)
        Me.TabPage45.Controls.Add(Me.RemoveAllSelected)
        Me.TabPage45.Controls.Add(Me.WidgSelectRepeat)
        Me.TabPage45.Controls.Add(Me.Label899)
        Me.TabPage45.Controls.Add(Me.UseAllSavedPics)
        Me.TabPage45.Controls.Add(Me.Label900)
        Me.TabPage45.Location = New System.Drawing.Point(4, 22)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(836, 51)
        Me.TabPage45.TabIndex = 0
        Me.TabPage45.Text = "Widgets Options - Opciones Widgets"
        '
        'ActivateDSound
        '
        Me.ActivateDSound.AutoSize = True
        Me.ActivateDSound.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivateDSound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateDSound.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateDSound.ForeColor = System.Drawing.Color.White
        Me.ActivateDSound.Location = New System.Drawing.Point(338, 17)
        Me.ActivateDSound.Name = "ActivateDSound"
        Me.ActivateDSound.Size = New System.Drawing.Size(86, 17)
        Me.ActivateDSound.TabIndex = 1667
        Me.ActivateDSound.Text = "Design Sound"
        Me.ToolTip2.SetToolTip(Me.ActivateDSound, "Activate the Design Sound Players." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar los Reproductores de Diseño de Sonido." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ActivateDSound.UseVisualStyleBackColor = True
        '
        'WidgClose
        '
        Me.WidgClose.BackColor = System.Drawing.Color.Transparent
        Me.WidgClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgClose.Image = My.Resources.Resources.power_off
        Me.WidgClose.Location = New System.Drawing.Point(813, 17)
        Me.WidgClose.Name = "WidgClose"
        Me.WidgClose.Size = New System.Drawing.Size(16, 16)
        Me.WidgClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgClose.TabIndex = 1652
        Me.WidgClose.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgClose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label898
        '
        Me.Label898.AutoSize = True
        Me.Label898.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label898.ForeColor = System.Drawing.Color.White
        Me.Label898.Location = New System.Drawing.Point(690, 19)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(105, 13)
        Me.Label898.TabIndex = 1666
        Me.Label898.Text = "Reset Saved Widgets"
        '
        'WidgSelectRndmChk
        '
        Me.WidgSelectRndmChk.AutoSize = True
        Me.WidgSelectRndmChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WidgSelectRndmChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelectRndmChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgSelectRndmChk.ForeColor = System.Drawing.Color.White
        Me.WidgSelectRndmChk.Location = New System.Drawing.Point(162, 17)
        Me.WidgSelectRndmChk.Name = "WidgSelectRndmChk"
        Me.WidgSelectRndmChk.Size = New System.Drawing.Size(93, 17)
        Me.WidgSelectRndmChk.TabIndex = 1655
        Me.WidgSelectRndmChk.Text = "Random Select"
        Me.ToolTip2.SetToolTip(Me.WidgSelectRndmChk, "Selecciones Al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgSelectRndmChk.UseVisualStyleBackColor = True
        '
        'ResetAllWidgets
        '
        Me.ResetAllWidgets.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetAllWidgets.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetAllWidgets.FlatAppearance.BorderSize = 0
        Me.ResetAllWidgets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetAllWidgets.Image = My.Resources.Resources.bullet_add_1
        Me.ResetAllWidgets.Location = New System.Drawing.Point(675, 17)
        Me.ResetAllWidgets.Name = "ResetAllWidgets"
        Me.ResetAllWidgets.Size = New System.Drawing.Size(15, 15)
        Me.ResetAllWidgets.TabIndex = 1665
        Me.ToolTip2.SetToolTip(Me.ResetAllWidgets, "Reset Saved Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear las Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardadas.")
        Me.ResetAllWidgets.UseVisualStyleBackColor = True
        '
        'WidgActivation
        '
        Me.WidgActivation.AutoSize = True
        Me.WidgActivation.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WidgActivation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgActivation.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgActivation.ForeColor = System.Drawing.Color.White
        Me.WidgActivation.Location = New System.Drawing.Point(7, 17)
        Me.WidgActivation.Name = "WidgActivation"
        Me.WidgActivation.Size = New System.Drawing.Size(148, 17)
        Me.WidgActivation.TabIndex = 1653
        Me.WidgActivation.Text = "Activate Widgets Selectors"
        Me.ToolTip2.SetToolTip(Me.WidgActivation, "Activar Selectores de Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgActivation.UseVisualStyleBackColor = True
        '
        'RemoveAllSelected
        '
        Me.RemoveAllSelected.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RemoveAllSelected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelected.FlatAppearance.BorderSize = 0
        Me.RemoveAllSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveAllSelected.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAllSelected.Image = My.Resources.Resources.bullet_add_1
        Me.RemoveAllSelected.Location = New System.Drawing.Point(428, 17)
        Me.RemoveAllSelected.Name = "RemoveAllSelected"
        Me.RemoveAllSelected.Size = New System.Drawing.Size(15, 15)
        Me.RemoveAllSelected.TabIndex = 1664
        Me.ToolTip2.SetToolTip(Me.RemoveAllSelected, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se" & _
                "leccionar Control Para Remover todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Selecciones.")
        Me.RemoveAllSelected.UseVisualStyleBackColor = True
        '
        'WidgSelectRepeat
        '
        Me.WidgSelectRepeat.AutoSize = True
        Me.WidgSelectRepeat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WidgSelectRepeat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WidgSelectRepeat.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidgSelectRepeat.ForeColor = System.Drawing.Color.White
        Me.WidgSelectRepeat.Location = New System.Drawing.Point(261, 17)
        Me.WidgSelectRepeat.Name = "WidgSelectRepeat"
        Me.WidgSelectRepeat.Size = New System.Drawing.Size(71, 17)
        Me.WidgSelectRepeat.TabIndex = 1654
        Me.WidgSelectRepeat.Text = "Repeat All"
        Me.ToolTip2.SetToolTip(Me.WidgSelectRepeat, "Repetir Todos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WidgSelectRepeat.UseVisualStyleBackColor = True
        '
        'Label899
        '
        Me.Label899.AutoSize = True
        Me.Label899.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.ForeColor = System.Drawing.Color.White
        Me.Label899.Location = New System.Drawing.Point(443, 19)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(109, 13)
        Me.Label899.TabIndex = 1663
        Me.Label899.Text = "Remove all Selections" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'UseAllSavedPics
        '
        Me.UseAllSavedPics.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UseAllSavedPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UseAllSavedPics.FlatAppearance.BorderSize = 0
        Me.UseAllSavedPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UseAllSavedPics.Image = My.Resources.Resources.bullet_add_1
        Me.UseAllSavedPics.Location = New System.Drawing.Point(558, 17)
        Me.UseAllSavedPics.Name = "UseAllSavedPics"
        Me.UseAllSavedPics.Size = New System.Drawing.Size(15, 15)
        Me.UseAllSavedPics.TabIndex = 1662
        Me.ToolTip2.SetToolTip(Me.UseAllSavedPics, "Usar Selecciones Guardadas.")
        Me.UseAllSavedPics.UseVisualStyleBackColor = True
        '
        'Label900
        '
        Me.Label900.AutoSize = True
        Me.Label900.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label900.ForeColor = System.Drawing.Color.White
        Me.Label900.Location = New System.Drawing.Point(573, 19)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(96, 13)
        Me.Label900.TabIndex = 1661
        Me.Label900.Text = "Use Saved Widgets"
        '
        'TabPage56
        '
        Me.TabPage56.BackColor = System.Drawing.Color.Black
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev8)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev7)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev6)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev5)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev4)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev3)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev2)
        Me.TabPage56.Controls.Add(Me.WidgtPicPrev1)
        Me.TabPage56.Controls.Add(Me.WidgClose2)
        Me.TabPage56.Controls.Add(Me.Label1027)
        Me.TabPage56.Controls.Add(Me.Label1028)
        Me.TabPage56.Controls.Add(Me.Label1029)
        Me.TabPage56.Controls.Add(Me.Label1030)
        Me.TabPage56.Controls.Add(Me.Label1031)
        Me.TabPage56.Controls.Add(Me.Label1032)
        Me.TabPage56.Controls.Add(Me.Label1033)
        Me.TabPage56.Controls.Add(Me.Label1034)
        Me.TabPage56.Controls.Add(Me.WidgSavedP8)
        Me.TabPage56.Controls.Add(Me.WidgSavedP7)
        Me.TabPage56.Controls.Add(Me.WidgSavedP6)
        Me.TabPage56.Controls.Add(Me.WidgSavedP5)
        Me.TabPage56.Controls.Add(Me.WidgSavedP4)
        Me.TabPage56.Controls.Add(Me.WidgSavedP3)
        Me.TabPage56.Controls.Add(Me.WidgSavedP2)
        Me.TabPage56.Controls.Add(Me.WidgSavedP1)
        Me.TabPage56.Location = New System.Drawing.Point(4, 22)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Size = New System.Drawing.Size(836, 51)
        Me.TabPage56.TabIndex = 1
        Me.TabPage56.Text = "Saved Widget Pictures Address - Dirección de fotografías Guardadas Para Los Widge" & _
            "ts"
        '
        'WidgtPicPrev8
        '
        Me.WidgtPicPrev8.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev8.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev8.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev8.Location = New System.Drawing.Point(110, 38)
        Me.WidgtPicPrev8.Name = "WidgtPicPrev8"
        Me.WidgtPicPrev8.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev8.TabIndex = 1700
        Me.WidgtPicPrev8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev8, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev8.Visible = False
        '
        'WidgtPicPrev7
        '
        Me.WidgtPicPrev7.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev7.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev7.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev7.Location = New System.Drawing.Point(96, 38)
        Me.WidgtPicPrev7.Name = "WidgtPicPrev7"
        Me.WidgtPicPrev7.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev7.TabIndex = 1699
        Me.WidgtPicPrev7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev7, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev7.Visible = False
        '
        'WidgtPicPrev6
        '
        Me.WidgtPicPrev6.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev6.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev6.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev6.Location = New System.Drawing.Point(80, 38)
        Me.WidgtPicPrev6.Name = "WidgtPicPrev6"
        Me.WidgtPicPrev6.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev6.TabIndex = 1698
        Me.WidgtPicPrev6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev6, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev6.Visible = False
        '
        'WidgtPicPrev5
        '
        Me.WidgtPicPrev5.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev5.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev5.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev5.Location = New System.Drawing.Point(66, 38)
        Me.WidgtPicPrev5.Name = "WidgtPicPrev5"
        Me.WidgtPicPrev5.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev5.TabIndex = 1697
        Me.WidgtPicPrev5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev5, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev5.Visible = False
        '
        'WidgtPicPrev4
        '
        Me.WidgtPicPrev4.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev4.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev4.Location = New System.Drawing.Point(52, 38)
        Me.WidgtPicPrev4.Name = "WidgtPicPrev4"
        Me.WidgtPicPrev4.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev4.TabIndex = 1696
        Me.WidgtPicPrev4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev4, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev4.Visible = False
        '
        'WidgtPicPrev3
        '
        Me.WidgtPicPrev3.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev3.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev3.Location = New System.Drawing.Point(38, 38)
        Me.WidgtPicPrev3.Name = "WidgtPicPrev3"
        Me.WidgtPicPrev3.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev3.TabIndex = 1695
        Me.WidgtPicPrev3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev3, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev3.Visible = False
        '
        'WidgtPicPrev2
        '
        Me.WidgtPicPrev2.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev2.Location = New System.Drawing.Point(22, 38)
        Me.WidgtPicPrev2.Name = "WidgtPicPrev2"
        Me.WidgtPicPrev2.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev2.TabIndex = 1694
        Me.WidgtPicPrev2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev2, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev2.Visible = False
        '
        'WidgtPicPrev1
        '
        Me.WidgtPicPrev1.BackColor = System.Drawing.Color.Black
        Me.WidgtPicPrev1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WidgtPicPrev1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WidgtPicPrev1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgtPicPrev1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.WidgtPicPrev1.Location = New System.Drawing.Point(8, 38)
        Me.WidgtPicPrev1.Name = "WidgtPicPrev1"
        Me.WidgtPicPrev1.Size = New System.Drawing.Size(0, 0)
        Me.WidgtPicPrev1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgtPicPrev1.TabIndex = 1693
        Me.WidgtPicPrev1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgtPicPrev1, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de Fotografía 1.")
        Me.WidgtPicPrev1.Visible = False
        '
        'WidgClose2
        '
        Me.WidgClose2.BackColor = System.Drawing.Color.Transparent
        Me.WidgClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgClose2.Image = My.Resources.Resources.power_off
        Me.WidgClose2.Location = New System.Drawing.Point(813, 17)
        Me.WidgClose2.Name = "WidgClose2"
        Me.WidgClose2.Size = New System.Drawing.Size(16, 16)
        Me.WidgClose2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgClose2.TabIndex = 1692
        Me.WidgClose2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgClose2, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1027
        '
        Me.Label1027.AutoSize = True
        Me.Label1027.ForeColor = System.Drawing.Color.White
        Me.Label1027.Location = New System.Drawing.Point(700, 18)
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Size = New System.Drawing.Size(16, 13)
        Me.Label1027.TabIndex = 1687
        Me.Label1027.Text = "8:"
        '
        'Label1028
        '
        Me.Label1028.AutoSize = True
        Me.Label1028.ForeColor = System.Drawing.Color.White
        Me.Label1028.Location = New System.Drawing.Point(599, 18)
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Size = New System.Drawing.Size(16, 13)
        Me.Label1028.TabIndex = 1689
        Me.Label1028.Text = "7:"
        '
        'Label1029
        '
        Me.Label1029.AutoSize = True
        Me.Label1029.ForeColor = System.Drawing.Color.White
        Me.Label1029.Location = New System.Drawing.Point(498, 18)
        Me.Label1029.Name = "Label1029"
        Me.Label1029.Size = New System.Drawing.Size(16, 13)
        Me.Label1029.TabIndex = 1690
        Me.Label1029.Text = "6:"
        '
        'Label1030
        '
        Me.Label1030.AutoSize = True
        Me.Label1030.ForeColor = System.Drawing.Color.White
        Me.Label1030.Location = New System.Drawing.Point(396, 18)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(16, 13)
        Me.Label1030.TabIndex = 1691
        Me.Label1030.Text = "5:"
        '
        'Label1031
        '
        Me.Label1031.AutoSize = True
        Me.Label1031.ForeColor = System.Drawing.Color.White
        Me.Label1031.Location = New System.Drawing.Point(299, 18)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(16, 13)
        Me.Label1031.TabIndex = 1688
        Me.Label1031.Text = "4:"
        '
        'Label1032
        '
        Me.Label1032.AutoSize = True
        Me.Label1032.ForeColor = System.Drawing.Color.White
        Me.Label1032.Location = New System.Drawing.Point(201, 18)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(16, 13)
        Me.Label1032.TabIndex = 1685
        Me.Label1032.Text = "3:"
        '
        'Label1033
        '
        Me.Label1033.AutoSize = True
        Me.Label1033.ForeColor = System.Drawing.Color.White
        Me.Label1033.Location = New System.Drawing.Point(104, 18)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(16, 13)
        Me.Label1033.TabIndex = 1686
        Me.Label1033.Text = "2:"
        '
        'Label1034
        '
        Me.Label1034.AutoSize = True
        Me.Label1034.ForeColor = System.Drawing.Color.White
        Me.Label1034.Location = New System.Drawing.Point(5, 18)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(16, 13)
        Me.Label1034.TabIndex = 1684
        Me.Label1034.Text = "1:"
        '
        'WidgSavedP8
        '
        Me.WidgSavedP8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP8.Location = New System.Drawing.Point(719, 15)
        Me.WidgSavedP8.Name = "WidgSavedP8"
        Me.WidgSavedP8.ReadOnly = True
        Me.WidgSavedP8.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP8.TabIndex = 1683
        Me.ToolTip2.SetToolTip(Me.WidgSavedP8, "Picture Saved For Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP8, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP7
        '
        Me.WidgSavedP7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP7.Location = New System.Drawing.Point(618, 15)
        Me.WidgSavedP7.Name = "WidgSavedP7"
        Me.WidgSavedP7.ReadOnly = True
        Me.WidgSavedP7.Size = New System.Drawing.Size(72, 20)
        Me.WidgSavedP7.TabIndex = 1682
        Me.ToolTip2.SetToolTip(Me.WidgSavedP7, "Picture Saved For Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP7, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP6
        '
        Me.WidgSavedP6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP6.Location = New System.Drawing.Point(517, 15)
        Me.WidgSavedP6.Name = "WidgSavedP6"
        Me.WidgSavedP6.ReadOnly = True
        Me.WidgSavedP6.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP6.TabIndex = 1681
        Me.ToolTip2.SetToolTip(Me.WidgSavedP6, "Picture Saved For Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP6, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP5
        '
        Me.WidgSavedP5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP5.Location = New System.Drawing.Point(415, 15)
        Me.WidgSavedP5.Name = "WidgSavedP5"
        Me.WidgSavedP5.ReadOnly = True
        Me.WidgSavedP5.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP5.TabIndex = 1680
        Me.ToolTip2.SetToolTip(Me.WidgSavedP5, "Picture Saved For Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP5, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP4
        '
        Me.WidgSavedP4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP4.Location = New System.Drawing.Point(316, 15)
        Me.WidgSavedP4.Name = "WidgSavedP4"
        Me.WidgSavedP4.ReadOnly = True
        Me.WidgSavedP4.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP4.TabIndex = 1679
        Me.ToolTip2.SetToolTip(Me.WidgSavedP4, "Picture Saved For Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP4, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP3
        '
        Me.WidgSavedP3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP3.Location = New System.Drawing.Point(219, 15)
        Me.WidgSavedP3.Name = "WidgSavedP3"
        Me.WidgSavedP3.ReadOnly = True
        Me.WidgSavedP3.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP3.TabIndex = 1678
        Me.ToolTip2.SetToolTip(Me.WidgSavedP3, "Picture Saved For Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP3, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP2
        '
        Me.WidgSavedP2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP2.Location = New System.Drawing.Point(120, 15)
        Me.WidgSavedP2.Name = "WidgSavedP2"
        Me.WidgSavedP2.ReadOnly = True
        Me.WidgSavedP2.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP2.TabIndex = 1677
        Me.ToolTip2.SetToolTip(Me.WidgSavedP2, "Picture Saved For Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP2, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'WidgSavedP1
        '
        Me.WidgSavedP1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WidgSavedP1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.WidgSavedP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WidgSavedP1.Location = New System.Drawing.Point(23, 15)
        Me.WidgSavedP1.Name = "WidgSavedP1"
        Me.WidgSavedP1.ReadOnly = True
        Me.WidgSavedP1.Size = New System.Drawing.Size(75, 20)
        Me.WidgSavedP1.TabIndex = 1676
        Me.ToolTip2.SetToolTip(Me.WidgSavedP1, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ToolTip1.SetToolTip(Me.WidgSavedP1, "Picture Saved For Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabPage68
        '
        Me.TabPage68.BackColor = System.Drawing.Color.Black
        Me.TabPage68.Controls.Add(Me.WidgClose3)
        Me.TabPage68.Controls.Add(Me.Label1244)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved8)
        Me.TabPage68.Controls.Add(Me.Label1252)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved7)
        Me.TabPage68.Controls.Add(Me.Label1257)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved6)
        Me.TabPage68.Controls.Add(Me.Label1261)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved5)
        Me.TabPage68.Controls.Add(Me.Label1264)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved4)
        Me.TabPage68.Controls.Add(Me.Label1266)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved3)
        Me.TabPage68.Controls.Add(Me.Label1268)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved2)
        Me.TabPage68.Controls.Add(Me.Label1270)
        Me.TabPage68.Controls.Add(Me.TimesWidgMoved1)
        Me.TabPage68.Location = New System.Drawing.Point(4, 22)
        Me.TabPage68.Name = "TabPage68"
        Me.TabPage68.Size = New System.Drawing.Size(836, 51)
        Me.TabPage68.TabIndex = 2
        Me.TabPage68.Text = "Widget Statistics"
        '
        'WidgClose3
        '
        Me.WidgClose3.BackColor = System.Drawing.Color.Transparent
        Me.WidgClose3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WidgClose3.Image = My.Resources.Resources.power_off
        Me.WidgClose3.Location = New System.Drawing.Point(813, 17)
        Me.WidgClose3.Name = "WidgClose3"
        Me.WidgClose3.Size = New System.Drawing.Size(16, 16)
        Me.WidgClose3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WidgClose3.TabIndex = 1700
        Me.WidgClose3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WidgClose3, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        '
        'Label1244
        '
        Me.Label1244.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1244.AutoSize = True
        Me.Label1244.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1244.ForeColor = System.Drawing.Color.White
        Me.Label1244.Location = New System.Drawing.Point(639, 28)
        Me.Label1244.Name = "Label1244"
        Me.Label1244.Size = New System.Drawing.Size(48, 13)
        Me.Label1244.TabIndex = 1699
        Me.Label1244.Text = "Frame 8:"
        '
        'TimesWidgMoved8
        '
        Me.TimesWidgMoved8.AutoSize = True
        Me.TimesWidgMoved8.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved8.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved8.Location = New System.Drawing.Point(693, 29)
        Me.TimesWidgMoved8.Name = "TimesWidgMoved8"
        Me.TimesWidgMoved8.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved8.TabIndex = 1698
        Me.TimesWidgMoved8.Text = "0"
        Me.TimesWidgMoved8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved8, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1252
        '
        Me.Label1252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1252.AutoSize = True
        Me.Label1252.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1252.ForeColor = System.Drawing.Color.White
        Me.Label1252.Location = New System.Drawing.Point(639, 11)
        Me.Label1252.Name = "Label1252"
        Me.Label1252.Size = New System.Drawing.Size(48, 13)
        Me.Label1252.TabIndex = 1697
        Me.Label1252.Text = "Frame 7:"
        '
        'TimesWidgMoved7
        '
        Me.TimesWidgMoved7.AutoSize = True
        Me.TimesWidgMoved7.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved7.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved7.Location = New System.Drawing.Point(693, 12)
        Me.TimesWidgMoved7.Name = "TimesWidgMoved7"
        Me.TimesWidgMoved7.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved7.TabIndex = 1696
        Me.TimesWidgMoved7.Text = "0"
        Me.TimesWidgMoved7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved7, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1257
        '
        Me.Label1257.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1257.AutoSize = True
        Me.Label1257.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1257.ForeColor = System.Drawing.Color.White
        Me.Label1257.Location = New System.Drawing.Point(440, 28)
        Me.Label1257.Name = "Label1257"
        Me.Label1257.Size = New System.Drawing.Size(48, 13)
        Me.Label1257.TabIndex = 1695
        Me.Label1257.Text = "Frame 6:"
        '
        'TimesWidgMoved6
        '
        Me.TimesWidgMoved6.AutoSize = True
        Me.TimesWidgMoved6.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved6.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved6.Location = New System.Drawing.Point(494, 29)
        Me.TimesWidgMoved6.Name = "TimesWidgMoved6"
        Me.TimesWidgMoved6.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved6.TabIndex = 1694
        Me.TimesWidgMoved6.Text = "0"
        Me.TimesWidgMoved6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved6, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1261
        '
        Me.Label1261.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1261.AutoSize = True
        Me.Label1261.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1261.ForeColor = System.Drawing.Color.White
        Me.Label1261.Location = New System.Drawing.Point(440, 10)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(48, 13)
        Me.Label1261.TabIndex = 1693
        Me.Label1261.Text = "Frame 5:"
        '
        'TimesWidgMoved5
        '
        Me.TimesWidgMoved5.AutoSize = True
        Me.TimesWidgMoved5.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved5.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved5.Location = New System.Drawing.Point(494, 11)
        Me.TimesWidgMoved5.Name = "TimesWidgMoved5"
        Me.TimesWidgMoved5.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved5.TabIndex = 1692
        Me.TimesWidgMoved5.Text = "0"
        Me.TimesWidgMoved5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved5, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1264
        '
        Me.Label1264.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1264.AutoSize = True
        Me.Label1264.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1264.ForeColor = System.Drawing.Color.White
        Me.Label1264.Location = New System.Drawing.Point(237, 28)
        Me.Label1264.Name = "Label1264"
        Me.Label1264.Size = New System.Drawing.Size(48, 13)
        Me.Label1264.TabIndex = 1691
        Me.Label1264.Text = "Frame 4:"
        '
        'TimesWidgMoved4
        '
        Me.TimesWidgMoved4.AutoSize = True
        Me.TimesWidgMoved4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved4.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved4.Location = New System.Drawing.Point(291, 29)
        Me.TimesWidgMoved4.Name = "TimesWidgMoved4"
        Me.TimesWidgMoved4.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved4.TabIndex = 1690
        Me.TimesWidgMoved4.Text = "0"
        Me.TimesWidgMoved4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved4, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1266
        '
        Me.Label1266.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1266.AutoSize = True
        Me.Label1266.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1266.ForeColor = System.Drawing.Color.White
        Me.Label1266.Location = New System.Drawing.Point(237, 11)
        Me.Label1266.Name = "Label1266"
        Me.Label1266.Size = New System.Drawing.Size(48, 13)
        Me.Label1266.TabIndex = 1689
        Me.Label1266.Text = "Frame 3:"
        '
        'TimesWidgMoved3
        '
        Me.TimesWidgMoved3.AutoSize = True
        Me.TimesWidgMoved3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved3.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved3.Location = New System.Drawing.Point(291, 12)
        Me.TimesWidgMoved3.Name = "TimesWidgMoved3"
        Me.TimesWidgMoved3.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved3.TabIndex = 1688
        Me.TimesWidgMoved3.Text = "0"
        Me.TimesWidgMoved3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved3, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1268
        '
        Me.Label1268.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1268.AutoSize = True
        Me.Label1268.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1268.ForeColor = System.Drawing.Color.White
        Me.Label1268.Location = New System.Drawing.Point(35, 28)
        Me.Label1268.Name = "Label1268"
        Me.Label1268.Size = New System.Drawing.Size(48, 13)
        Me.Label1268.TabIndex = 1687
        Me.Label1268.Text = "Frame 2:"
        '
        'TimesWidgMoved2
        '
        Me.TimesWidgMoved2.AutoSize = True
        Me.TimesWidgMoved2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved2.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved2.Location = New System.Drawing.Point(89, 29)
        Me.TimesWidgMoved2.Name = "TimesWidgMoved2"
        Me.TimesWidgMoved2.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved2.TabIndex = 1686
        Me.TimesWidgMoved2.Text = "0"
        Me.TimesWidgMoved2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TimesWidgMoved2, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        '
        'Label1270
        '
        Me.Label1270.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1270.AutoSize = True
        Me.Label1270.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1270.ForeColor = System.Drawing.Color.White
        Me.Label1270.Location = New System.Drawing.Point(35, 10)
        Me.Label1270.Name = "Label1270"
        Me.Label1270.Size = New System.Drawing.Size(48, 13)
        Me.Label1270.TabIndex = 1685
        Me.Label1270.Text = "Frame 1:"
        '
        'TimesWidgMoved1
        '
        Me.TimesWidgMoved1.AutoSize = True
        Me.TimesWidgMoved1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesWidgMoved1.ForeColor = System.Drawing.Color.White
        Me.TimesWidgMoved1.Location = New System.Drawing.Point(89, 11)
        Me.TimesWidgMoved1.Name = "TimesWidgMoved1"
        Me.TimesWidgMoved1.Size = New System.Drawing.Size(10, 11)
        Me.TimesWidgMoved1.TabIndex = 1684
        Me.TimesWidgMoved1.Text = "0"
        Me.TimesWidgMoved1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
