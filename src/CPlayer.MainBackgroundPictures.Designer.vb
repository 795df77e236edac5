Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Me.Label1275.Location = New System.Drawing.Point(120, 64)
        Me.Label1275.Name = "Label1275"
        Me.Label1275.Size = New System.Drawing.Size(154, 13)
        Me.Label1275.TabIndex = 1663
        Me.Label1275.Text = "Main Background Saved Picture"
        Me.Label1234.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1234.AutoSize = True
        Me.Label1234.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1234.Location = New System.Drawing.Point(704, 81)
        Me.Label1234.Name = "Label1234"
        Me.Label1234.Size = New System.Drawing.Size(52, 13)
        Me.Label1234.TabIndex = 1662
        Me.Label1234.Text = "Statistics:"
        Me.backGStat.AutoSize = True
        Me.backGStat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.backGStat.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backGStat.Location = New System.Drawing.Point(758, 81)
        Me.backGStat.Name = "backGStat"
        Me.backGStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.backGStat.Size = New System.Drawing.Size(12, 13)
        Me.backGStat.TabIndex = 1661
        Me.backGStat.Text = "0"
        Me.backGStat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.backGStat, "Number of Pictures Displayed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Fotografías Mostradas.")
        Me.RemoveAllBackGPics.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RemoveAllBackGPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllBackGPics.FlatAppearance.BorderSize = 0
        Me.RemoveAllBackGPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveAllBackGPics.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAllBackGPics.Image = My.Resources.Resources.minus
        Me.RemoveAllBackGPics.Location = New System.Drawing.Point(699, 49)
        Me.RemoveAllBackGPics.Name = "RemoveAllBackGPics"
        Me.RemoveAllBackGPics.Size = New System.Drawing.Size(18, 18)
        Me.RemoveAllBackGPics.TabIndex = 1658
        Me.ToolTip1.SetToolTip(Me.RemoveAllBackGPics, "Remover Selección.")
        Me.RemoveAllBackGPics.UseVisualStyleBackColor = True
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(634, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 13)
        Me.Label33.TabIndex = 1656
        Me.Label33.Text = "Load Saved"
        Me.LoadMainSvedPic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadMainSvedPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadMainSvedPic.FlatAppearance.BorderSize = 0
        Me.LoadMainSvedPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadMainSvedPic.Image = My.Resources.Resources.application_add
        Me.LoadMainSvedPic.Location = New System.Drawing.Point(613, 50)
        Me.LoadMainSvedPic.Name = "LoadMainSvedPic"
        Me.LoadMainSvedPic.Size = New System.Drawing.Size(18, 18)
        Me.LoadMainSvedPic.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.LoadMainSvedPic, "Cargar Fotografía Guardada.")
        Me.LoadMainSvedPic.UseVisualStyleBackColor = True
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(392, 37)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 13)
        Me.Label63.TabIndex = 1654
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(545, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 1653
        Me.Label30.Text = "Save Picture"
        Me.MainPicRandomChk.AutoSize = True
        Me.MainPicRandomChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicRandomChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicRandomChk.Location = New System.Drawing.Point(9, 45)
        Me.MainPicRandomChk.Name = "MainPicRandomChk"
        Me.MainPicRandomChk.Size = New System.Drawing.Size(112, 17)
        Me.MainPicRandomChk.TabIndex = 1652
        Me.MainPicRandomChk.Text = "Random Selections"
        Me.ToolTip1.SetToolTip(Me.MainPicRandomChk, "Selección al Azar.")
        Me.MainPicRandomChk.UseVisualStyleBackColor = True
        Me.MainPicTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MainPicTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPicTextBox.Location = New System.Drawing.Point(123, 77)
        Me.MainPicTextBox.Name = "MainPicTextBox"
        Me.MainPicTextBox.ReadOnly = True
        Me.MainPicTextBox.Size = New System.Drawing.Size(147, 21)
        Me.MainPicTextBox.TabIndex = 1651
        Me.MainPicTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MainPicTextBox, "Saved File for the Main Picture.")
        Me.MainPicSaveBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicSaveBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicSaveBtn.FlatAppearance.BorderSize = 0
        Me.MainPicSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicSaveBtn.Image = My.Resources.Resources.page_save
        Me.MainPicSaveBtn.Location = New System.Drawing.Point(528, 50)
        Me.MainPicSaveBtn.Name = "MainPicSaveBtn"
        Me.MainPicSaveBtn.Size = New System.Drawing.Size(15, 15)
        Me.MainPicSaveBtn.TabIndex = 1650
        Me.ToolTip1.SetToolTip(Me.MainPicSaveBtn, "Guardar la Fotografía en selección para el Trasfondo.")
        Me.MainPicSaveBtn.UseVisualStyleBackColor = True
        Me.MainPicTimmingSel.AutoSize = True
        Me.MainPicTimmingSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicTimmingSel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicTimmingSel.Location = New System.Drawing.Point(9, 20)
        Me.MainPicTimmingSel.Name = "MainPicTimmingSel"
        Me.MainPicTimmingSel.Size = New System.Drawing.Size(108, 17)
        Me.MainPicTimmingSel.TabIndex = 23
        Me.MainPicTimmingSel.Text = "Normal Selections"
        Me.ToolTip1.SetToolTip(Me.MainPicTimmingSel, "Sequencia Normal.")
        Me.MainPicTimmingSel.UseVisualStyleBackColor = True
        Me.MainPicSubtr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicSubtr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicSubtr.FlatAppearance.BorderSize = 0
        Me.MainPicSubtr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicSubtr.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicSubtr.Image = My.Resources.Resources.minus
        Me.MainPicSubtr.Location = New System.Drawing.Point(699, 19)
        Me.MainPicSubtr.Name = "MainPicSubtr"
        Me.MainPicSubtr.Size = New System.Drawing.Size(18, 18)
        Me.MainPicSubtr.TabIndex = 1596
        Me.ToolTip1.SetToolTip(Me.MainPicSubtr, "Remover Selección.")
        Me.MainPicSubtr.UseVisualStyleBackColor = True
        Me.MainPicTimmingTxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicTimmingTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPicTimmingTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicTimmingTxt.Location = New System.Drawing.Point(8, 70)
        Me.MainPicTimmingTxt.MaxLength = 4
        Me.MainPicTimmingTxt.Name = "MainPicTimmingTxt"
        Me.MainPicTimmingTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainPicTimmingTxt.Size = New System.Drawing.Size(32, 20)
        Me.MainPicTimmingTxt.TabIndex = 89
        Me.MainPicTimmingTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MainPicTimmingTxt, "Entrar la sequencia del tiempo.")
        Me.MainPicListFont.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicListFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicListFont.FlatAppearance.BorderSize = 0
        Me.MainPicListFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicListFont.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicListFont.Image = My.Resources.Resources.font
        Me.MainPicListFont.Location = New System.Drawing.Point(526, 18)
        Me.MainPicListFont.Name = "MainPicListFont"
        Me.MainPicListFont.Size = New System.Drawing.Size(18, 18)
        Me.MainPicListFont.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.MainPicListFont, "Tamaño y estilo de la letra.")
        Me.MainPicListFont.UseVisualStyleBackColor = True
        Me.MainPicAdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicAdd.FlatAppearance.BorderSize = 0
        Me.MainPicAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicAdd.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicAdd.Image = My.Resources.Resources.application_add
        Me.MainPicAdd.Location = New System.Drawing.Point(613, 19)
        Me.MainPicAdd.Name = "MainPicAdd"
        Me.MainPicAdd.Size = New System.Drawing.Size(18, 18)
        Me.MainPicAdd.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.MainPicAdd, "Añadir Selecciones.")
        Me.MainPicAdd.UseVisualStyleBackColor = True
        Me.Label801.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label801.AutoSize = True
        Me.Label801.ForeColor = System.Drawing.Color.White
        Me.Label801.Location = New System.Drawing.Point(42, 73)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(38, 13)
        Me.Label801.TabIndex = 1610
        Me.Label801.Text = "Timing"
        Me.BAckGMainPicLbQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BAckGMainPicLbQty.AutoSize = True
        Me.BAckGMainPicLbQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BAckGMainPicLbQty.Location = New System.Drawing.Point(455, 31)
        Me.BAckGMainPicLbQty.Name = "BAckGMainPicLbQty"
        Me.BAckGMainPicLbQty.Size = New System.Drawing.Size(13, 13)
        Me.BAckGMainPicLbQty.TabIndex = 102
        Me.BAckGMainPicLbQty.Text = "0"
        Me.ToolTip1.SetToolTip(Me.BAckGMainPicLbQty, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        Me.Label875.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label875.AutoSize = True
        Me.Label875.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label875.Location = New System.Drawing.Point(634, 23)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(25, 13)
        Me.Label875.TabIndex = 97
        Me.Label875.Text = "Add"
        Me.Label1126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1126.AutoSize = True
        Me.Label1126.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1126.Location = New System.Drawing.Point(720, 23)
        Me.Label1126.Name = "Label1126"
        Me.Label1126.Size = New System.Drawing.Size(45, 13)
        Me.Label1126.TabIndex = 1596
        Me.Label1126.Text = "Remove"
        Me.Label1127.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1127.AutoSize = True
        Me.Label1127.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1127.Location = New System.Drawing.Point(545, 41)
        Me.Label1127.Name = "Label1127"
        Me.Label1127.Size = New System.Drawing.Size(0, 13)
        Me.Label1127.TabIndex = 98
        Me.Label1128.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1128.AutoSize = True
        Me.Label1128.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1128.Location = New System.Drawing.Point(547, 23)
        Me.Label1128.Name = "Label1128"
        Me.Label1128.Size = New System.Drawing.Size(48, 13)
        Me.Label1128.TabIndex = 86
        Me.Label1128.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1130.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1130.AutoSize = True
        Me.Label1130.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1130.Location = New System.Drawing.Point(720, 52)
        Me.Label1130.Name = "Label1130"
        Me.Label1130.Size = New System.Drawing.Size(59, 13)
        Me.Label1130.TabIndex = 1628
        Me.Label1130.Text = "Remove All"
        Me.ResetSavedPic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetSavedPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetSavedPic.FlatAppearance.BorderSize = 0
        Me.ResetSavedPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetSavedPic.Image = My.Resources.Resources.cancel
        Me.ResetSavedPic.Location = New System.Drawing.Point(613, 79)
        Me.ResetSavedPic.Name = "ResetSavedPic"
        Me.ResetSavedPic.Size = New System.Drawing.Size(18, 18)
        Me.ResetSavedPic.TabIndex = 1666
        Me.ToolTip2.SetToolTip(Me.ResetSavedPic, "Reset the saved background settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear los ajustes guardados del tr" & _
                "asfondo.")
        Me.ResetSavedPic.UseVisualStyleBackColor = True
        Me.Label1060.AutoSize = True
        Me.Label1060.Location = New System.Drawing.Point(633, 81)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(48, 13)
        Me.Label1060.TabIndex = 1667
        Me.Label1060.Text = "Reset All"
        Me.Label1280.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1280.AutoSize = True
        Me.Label1280.ForeColor = System.Drawing.Color.White
        Me.Label1280.Location = New System.Drawing.Point(274, 64)
        Me.Label1280.Name = "Label1280"
        Me.Label1280.Size = New System.Drawing.Size(104, 13)
        Me.Label1280.TabIndex = 1669
        Me.Label1280.Text = "Load a Selection Link"
        Me.SelectionLink.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SelectionLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionLink.Location = New System.Drawing.Point(276, 77)
        Me.SelectionLink.Name = "SelectionLink"
        Me.SelectionLink.Size = New System.Drawing.Size(100, 21)
        Me.SelectionLink.TabIndex = 1668
        Me.SelectionLink.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.SelectionLink, "Enter a Selection Link to be Saved and Loaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar una Selección de Enlace a Guardar y Cargar.")
        Me.RunSelectedLink.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RunSelectedLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunSelectedLink.FlatAppearance.BorderSize = 0
        Me.RunSelectedLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunSelectedLink.Image = My.Resources.Resources.page_white_world
        Me.RunSelectedLink.Location = New System.Drawing.Point(528, 79)
        Me.RunSelectedLink.Name = "RunSelectedLink"
        Me.RunSelectedLink.Size = New System.Drawing.Size(15, 15)
        Me.RunSelectedLink.TabIndex = 1671
        Me.ToolTip1.SetToolTip(Me.RunSelectedLink, "Load the Selected Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Enlace Seleccionado.")
        Me.RunSelectedLink.UseVisualStyleBackColor = True
        Me.Label1281.AutoSize = True
        Me.Label1281.Location = New System.Drawing.Point(545, 80)
        Me.Label1281.Name = "Label1281"
        Me.Label1281.Size = New System.Drawing.Size(51, 13)
        Me.Label1281.TabIndex = 1672
        Me.Label1281.Text = "Load Link"
        Me.HidePlist.AutoSize = True
        Me.HidePlist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HidePlist.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HidePlist.Location = New System.Drawing.Point(83, 72)
        Me.HidePlist.Name = "HidePlist"
        Me.HidePlist.Size = New System.Drawing.Size(39, 17)
        Me.HidePlist.TabIndex = 1673
        Me.HidePlist.Text = "vPL"
        Me.ToolTip1.SetToolTip(Me.HidePlist, "Playlist is activated or disactivated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Listado de Selecciones está activado o" & _
                " desactivado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HidePlist.UseVisualStyleBackColor = True
        Me.Label1283.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1283.AutoSize = True
        Me.Label1283.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1283.ForeColor = System.Drawing.Color.White
        Me.Label1283.Location = New System.Drawing.Point(401, 76)
        Me.Label1283.Name = "Label1283"
        Me.Label1283.Size = New System.Drawing.Size(108, 11)
        Me.Label1283.TabIndex = 1954
        Me.Label1283.Text = " Save Playlist View at Startup"
        Me.HideTheList.BackColor = System.Drawing.Color.Black
        Me.HideTheList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideTheList.Image = My.Resources.Resources.lightbulb_off
        Me.HideTheList.Location = New System.Drawing.Point(381, 78)
        Me.HideTheList.Name = "HideTheList"
        Me.HideTheList.Size = New System.Drawing.Size(8, 8)
        Me.HideTheList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HideTheList.TabIndex = 1953
        Me.HideTheList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HideTheList, "Hide Playlist at Program Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Listado de Selecciones al Comenza" & _
                "r el Programa.")
        Me.ViewTheList.BackColor = System.Drawing.Color.Black
        Me.ViewTheList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewTheList.Image = My.Resources.Resources.lightbulb
        Me.ViewTheList.Location = New System.Drawing.Point(390, 78)
        Me.ViewTheList.Name = "ViewTheList"
        Me.ViewTheList.Size = New System.Drawing.Size(8, 8)
        Me.ViewTheList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewTheList.TabIndex = 1952
        Me.ViewTheList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewTheList, "View the Playlist at Program Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Listado de Selecciones al Come" & _
                "nzar el Programa.")
        Me.ResetSelLink.BackColor = System.Drawing.Color.Black
        Me.ResetSelLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetSelLink.Image = My.Resources.Resources.lightbulb_off
        Me.ResetSelLink.Location = New System.Drawing.Point(381, 89)
        Me.ResetSelLink.Name = "ResetSelLink"
        Me.ResetSelLink.Size = New System.Drawing.Size(8, 8)
        Me.ResetSelLink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetSelLink.TabIndex = 1956
        Me.ResetSelLink.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetSelLink, "Erase the Selection Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Enlace de Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SaveSelLink.BackColor = System.Drawing.Color.Black
        Me.SaveSelLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveSelLink.Image = My.Resources.Resources.lightbulb
        Me.SaveSelLink.Location = New System.Drawing.Point(390, 89)
        Me.SaveSelLink.Name = "SaveSelLink"
        Me.SaveSelLink.Size = New System.Drawing.Size(8, 8)
        Me.SaveSelLink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveSelLink.TabIndex = 1955
        Me.SaveSelLink.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveSelLink, "Save the Selection Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el Enlace de Selección.")
        Me.Label1285.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1285.AutoSize = True
        Me.Label1285.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1285.ForeColor = System.Drawing.Color.White
        Me.Label1285.Location = New System.Drawing.Point(401, 87)
        Me.Label1285.Name = "Label1285"
        Me.Label1285.Size = New System.Drawing.Size(102, 11)
        Me.Label1285.TabIndex = 1957
        Me.Label1285.Text = " Save - Reset Selection Link"
        Me.TabPage24.BackColor = System.Drawing.Color.Black
        Me.TabPage24.Controls.Add(Me.TableLayoutPanel36)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(845, 163)
        Me.TabPage24.TabIndex = 6
        Me.TabPage24.Text = "Moving Front / External Pictures I"
        Me.ToolTip1.SetToolTip(Me.TabPage24, "Movimiento de fotografías delanteras y externas.")
        Me.TableLayoutPanel36.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel36.ColumnCount = 14
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.79839!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.640801!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.640801!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.638712!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.133881!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.522463!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.640801!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.845764!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.910854!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.48472!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0015!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.741312!))
        Me.TableLayoutPanel36.Controls.Add(Me.ExternPicSelect4, 12, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.ExternPicSelect3, 12, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.ExternPicSelect2, 12, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontSelect4, 11, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontSelect3, 11, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontSelect2, 11, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label784, 13, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label779, 10, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.ResetFrntPicLocSvs, 2, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label768, 9, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicX2, 1, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicX1, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.Label770, 8, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label771, 7, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicY3, 2, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicY2, 2, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicY1, 2, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicchk2, 0, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicchk1, 0, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicchk3, 0, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicX3, 1, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.Label772, 2, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label773, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label774, 3, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label776, 6, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicX4, 1, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicchk4, 0, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicW1, 7, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicY4, 2, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicH1, 8, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicZoom2, 6, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicW2, 7, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicH2, 8, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicZoom3, 6, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicZoom4, 6, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicH3, 8, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicW4, 7, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicH4, 8, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicW3, 7, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimAct1, 13, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicZoom1, 6, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.ResetFrntPicZoomSvs, 8, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label782, 7, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label783, 1, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicSZSv1, 9, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicSZSv2, 9, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicSZSv3, 9, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicSZSv4, 9, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimng1, 10, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimng2, 10, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimng3, 10, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimng4, 10, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimAct2, 13, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimAct3, 13, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimAct4, 13, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontPicTimActAll, 13, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label781, 10, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicLocSv1, 3, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicLocSv2, 3, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicLocSv3, 3, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.FrntPicLocSv4, 3, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label357, 11, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label359, 12, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontSelect1, 11, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.ExternPicSelect1, 12, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.FrontSelecAll1, 11, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.ExternalSelecAll1, 12, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovNeg1, 5, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovPos1, 4, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovPos2, 4, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovPos3, 4, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovPos4, 4, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovNeg2, 5, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovNeg3, 5, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.picsizemovNeg4, 5, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label61, 4, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label613, 5, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label1117, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.LoadFrameTxtCont, 4, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.CloseFrameTxtCont, 5, 5)
        Me.TableLayoutPanel36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 6
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(837, 157)
        Me.TableLayoutPanel36.TabIndex = 2
        Me.ExternPicSelect4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect4.AutoSize = True
        Me.ExternPicSelect4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect4.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect4.Location = New System.Drawing.Point(716, 107)
        Me.ExternPicSelect4.Name = "ExternPicSelect4"
        Me.ExternPicSelect4.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect4.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect4, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Externo.")
        Me.ExternPicSelect4.UseVisualStyleBackColor = True
        Me.ExternPicSelect3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect3.AutoSize = True
        Me.ExternPicSelect3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect3.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect3.Location = New System.Drawing.Point(716, 82)
        Me.ExternPicSelect3.Name = "ExternPicSelect3"
        Me.ExternPicSelect3.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect3.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect3, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Externo.")
        Me.ExternPicSelect3.UseVisualStyleBackColor = True
        Me.ExternPicSelect2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicSelect2.AutoSize = True
        Me.ExternPicSelect2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternPicSelect2.ForeColor = System.Drawing.Color.White
        Me.ExternPicSelect2.Location = New System.Drawing.Point(716, 57)
        Me.ExternPicSelect2.Name = "ExternPicSelect2"
        Me.ExternPicSelect2.Size = New System.Drawing.Size(12, 11)
        Me.ExternPicSelect2.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.ExternPicSelect2, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Externo.")
        Me.ExternPicSelect2.UseVisualStyleBackColor = True
        Me.FrontSelect4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect4.AutoSize = True
        Me.FrontSelect4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect4.ForeColor = System.Drawing.Color.White
        Me.FrontSelect4.Location = New System.Drawing.Point(620, 107)
        Me.FrontSelect4.Name = "FrontSelect4"
        Me.FrontSelect4.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect4.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect4, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Frente # 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect4.UseVisualStyleBackColor = True
        Me.FrontSelect3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect3.AutoSize = True
        Me.FrontSelect3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect3.ForeColor = System.Drawing.Color.White
        Me.FrontSelect3.Location = New System.Drawing.Point(620, 82)
        Me.FrontSelect3.Name = "FrontSelect3"
        Me.FrontSelect3.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect3.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect3, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Frente # 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect3.UseVisualStyleBackColor = True
        Me.FrontSelect2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FrontSelect2.AutoSize = True
        Me.FrontSelect2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontSelect2.ForeColor = System.Drawing.Color.White
        Me.FrontSelect2.Location = New System.Drawing.Point(620, 57)
        Me.FrontSelect2.Name = "FrontSelect2"
        Me.FrontSelect2.Size = New System.Drawing.Size(12, 11)
        Me.FrontSelect2.TabIndex = 1939
        Me.ToolTip2.SetToolTip(Me.FrontSelect2, "Cliquear para activar movimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la fotografía de Al Frente # 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontSelect2.UseVisualStyleBackColor = True
        Me.Label784.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label784.AutoSize = True
        Me.Label784.BackColor = System.Drawing.Color.Transparent
        Me.Label784.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label784.ForeColor = System.Drawing.Color.White
        Me.Label784.Location = New System.Drawing.Point(780, 6)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(45, 13)
        Me.Label784.TabIndex = 1931
        Me.Label784.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.Label779.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label779.AutoSize = True
        Me.Label779.BackColor = System.Drawing.Color.Transparent
        Me.Label779.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label779.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label779.Location = New System.Drawing.Point(519, 6)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(38, 13)
        Me.Label779.TabIndex = 1926
        Me.Label779.Text = "Timing"
        Me.ResetFrntPicLocSvs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetFrntPicLocSvs.BackColor = System.Drawing.Color.Black
        Me.ResetFrntPicLocSvs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetFrntPicLocSvs.Image = My.Resources.Resources.hand_point
        Me.ResetFrntPicLocSvs.Location = New System.Drawing.Point(148, 136)
        Me.ResetFrntPicLocSvs.Name = "ResetFrntPicLocSvs"
        Me.ResetFrntPicLocSvs.Size = New System.Drawing.Size(10, 10)
        Me.ResetFrntPicLocSvs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetFrntPicLocSvs.TabIndex = 1910
        Me.ResetFrntPicLocSvs.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ResetFrntPicLocSvs, "Reset Saved Locations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Localizaciones Guardadas.")
        Me.Label768.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label768.AutoSize = True
        Me.Label768.BackColor = System.Drawing.Color.Transparent
        Me.Label768.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label768.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label768.Location = New System.Drawing.Point(431, 6)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(60, 13)
        Me.Label768.TabIndex = 1653
        Me.Label768.Text = "Goto / Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label768, "Ir / Guardar.")
        Me.FrontPicX2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX2.Location = New System.Drawing.Point(89, 54)
        Me.FrontPicX2.MaxLength = 4
        Me.FrontPicX2.Name = "FrontPicX2"
        Me.FrontPicX2.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicX2.TabIndex = 1599
        Me.FrontPicX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX2, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontPicX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX1.Location = New System.Drawing.Point(89, 29)
        Me.FrontPicX1.MaxLength = 4
        Me.FrontPicX1.Name = "FrontPicX1"
        Me.FrontPicX1.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicX1.TabIndex = 1595
        Me.FrontPicX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX1, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label770.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label770.AutoSize = True
        Me.Label770.BackColor = System.Drawing.Color.Transparent
        Me.Label770.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label770.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label770.Location = New System.Drawing.Point(393, 6)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(14, 13)
        Me.Label770.TabIndex = 1613
        Me.Label770.Text = "H"
        Me.Label771.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label771.AutoSize = True
        Me.Label771.BackColor = System.Drawing.Color.Transparent
        Me.Label771.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label771.Location = New System.Drawing.Point(347, 6)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(17, 13)
        Me.Label771.TabIndex = 1610
        Me.Label771.Text = "W"
        Me.FrontPicY3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY3.Location = New System.Drawing.Point(134, 79)
        Me.FrontPicY3.MaxLength = 4
        Me.FrontPicY3.Name = "FrontPicY3"
        Me.FrontPicY3.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY3.TabIndex = 1604
        Me.FrontPicY3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY3, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontPicY2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY2.Location = New System.Drawing.Point(134, 54)
        Me.FrontPicY2.MaxLength = 4
        Me.FrontPicY2.Name = "FrontPicY2"
        Me.FrontPicY2.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY2.TabIndex = 1600
        Me.FrontPicY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY2, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontPicY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicY1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicY1.Location = New System.Drawing.Point(134, 29)
        Me.FrontPicY1.MaxLength = 4
        Me.FrontPicY1.Name = "FrontPicY1"
        Me.FrontPicY1.Size = New System.Drawing.Size(38, 18)
        Me.FrontPicY1.TabIndex = 1596
        Me.FrontPicY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicY1, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FrontPicchk2.AutoSize = True
        Me.FrontPicchk2.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk2.FlatAppearance.BorderSize = 0
        Me.FrontPicchk2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk2.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk2.Location = New System.Drawing.Point(4, 54)
        Me.FrontPicchk2.Name = "FrontPicchk2"
        Me.FrontPicchk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk2.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk2.TabIndex = 1470
        Me.FrontPicchk2.Text = "2"
        Me.FrontPicchk2.UseVisualStyleBackColor = False
        Me.FrontPicchk1.AutoSize = True
        Me.FrontPicchk1.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk1.FlatAppearance.BorderSize = 0
        Me.FrontPicchk1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.FrontPicchk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk1.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk1.Location = New System.Drawing.Point(4, 29)
        Me.FrontPicchk1.Name = "FrontPicchk1"
        Me.FrontPicchk1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk1.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk1.TabIndex = 1588
        Me.FrontPicchk1.Text = "1"
        Me.FrontPicchk1.UseVisualStyleBackColor = False
        Me.FrontPicchk3.AutoSize = True
        Me.FrontPicchk3.BackColor = System.Drawing.Color.Black
        Me.FrontPicchk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPicchk3.FlatAppearance.BorderSize = 0
        Me.FrontPicchk3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.FrontPicchk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrontPicchk3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicchk3.ForeColor = System.Drawing.Color.White
        Me.FrontPicchk3.Location = New System.Drawing.Point(4, 79)
        Me.FrontPicchk3.Name = "FrontPicchk3"
        Me.FrontPicchk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPicchk3.Size = New System.Drawing.Size(78, 18)
        Me.FrontPicchk3.TabIndex = 1589
        Me.FrontPicchk3.Text = "3"
        Me.FrontPicchk3.UseVisualStyleBackColor = False
        Me.FrontPicX3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX3.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX3.Location = New System.Drawing.Point(89, 79)
        Me.FrontPicX3.MaxLength = 4
        Me.FrontPicX3.Name = "FrontPicX3"
        Me.FrontPicX3.Size = New System.Drawing.Size(37, 18)
        Me.FrontPicX3.TabIndex = 1603
        Me.FrontPicX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FrontPicX3, "Entrar valor para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la localización." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label772.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label772.AutoSize = True
        Me.Label772.BackColor = System.Drawing.Color.Transparent
        Me.Label772.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label772.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label772.Location = New System.Drawing.Point(147, 6)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(12, 13)
        Me.Label772.TabIndex = 1609
        Me.Label772.Text = "Y"
        Me.Label773.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label773.AutoSize = True
        Me.Label773.BackColor = System.Drawing.Color.Transparent
        Me.Label773.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label773.Location = New System.Drawing.Point(101, 6)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(13, 13)
        Me.Label773.TabIndex = 1606
        Me.Label773.Text = "X"
        Me.Label774.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label774.AutoSize = True
        Me.Label774.BackColor = System.Drawing.Color.Transparent
        Me.Label774.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label774.Location = New System.Drawing.Point(179, 6)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(60, 13)
        Me.Label774.TabIndex = 1639
        Me.Label774.Text = "Goto / Save"
        Me.ToolTip2.SetToolTip(Me.Label774, "Ir / Guardar.")
        Me.Label776.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label776.AutoSize = True
        Me.Label776.BackColor = System.Drawing.Color.Transparent
        Me.Label776.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label776.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label776.Location = New System.Drawing.Point(293, 6)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(33, 13)
        Me.Label776.TabIndex = 1647
        Me.Label776.Text = "Zoom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.FrontPicX4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrontPicX4.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPicX4.Location = New System.Drawing.Point(89, 104)
        Me.FrontPicX4.MaxLength = 4
        Me.FrontPicX4.Name = "FrontPicX4"
    End Sub
End Class
