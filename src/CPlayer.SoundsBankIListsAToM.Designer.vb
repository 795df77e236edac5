Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()
        'TabPage33
        Me.TabPage33.Controls.Add(Me.Label1149)
        Me.TabPage33.Controls.Add(Me.PNameSfnt11)
        Me.TabPage33.Controls.Add(Me.AssignNameChk11)
        Me.TabPage33.Controls.Add(Me.AssignName10)
        Me.TabPage33.Controls.Add(Me.Label1150)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor10)
        Me.TabPage33.Controls.Add(Me.Label1151)
        Me.TabPage33.Controls.Add(Me.PNameSTColor10)
        Me.TabPage33.Controls.Add(Me.Label1152)
        Me.TabPage33.Controls.Add(Me.PNameSfnt10)
        Me.TabPage33.Controls.Add(Me.AssignNameChk10)
        Me.TabPage33.Controls.Add(Me.Label1153)
        Me.TabPage33.Controls.Add(Me.PNameS9)
        Me.TabPage33.Controls.Add(Me.AssignName9)
        Me.TabPage33.Controls.Add(Me.Label1154)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor9)
        Me.TabPage33.Controls.Add(Me.Label1155)
        Me.TabPage33.Controls.Add(Me.PNameSTColor9)
        Me.TabPage33.Controls.Add(Me.Label1156)
        Me.TabPage33.Controls.Add(Me.PNameSfnt9)
        Me.TabPage33.Controls.Add(Me.AssignNameChk9)
        Me.TabPage33.Controls.Add(Me.Label879)
        Me.TabPage33.Controls.Add(Me.PNameS8)
        Me.TabPage33.Controls.Add(Me.Label881)
        Me.TabPage33.Controls.Add(Me.PNameS7)
        Me.TabPage33.Controls.Add(Me.Label882)
        Me.TabPage33.Controls.Add(Me.PNameS6)
        Me.TabPage33.Controls.Add(Me.Label883)
        Me.TabPage33.Controls.Add(Me.PNameS5)
        Me.TabPage33.Controls.Add(Me.AssignName8)
        Me.TabPage33.Controls.Add(Me.Label884)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor8)
        Me.TabPage33.Controls.Add(Me.Label885)
        Me.TabPage33.Controls.Add(Me.PNameSTColor8)
        Me.TabPage33.Controls.Add(Me.Label888)
        Me.TabPage33.Controls.Add(Me.PNameSfnt8)
        Me.TabPage33.Controls.Add(Me.AssignNameChk8)
        Me.TabPage33.Controls.Add(Me.AssignName7)
        Me.TabPage33.Controls.Add(Me.Label894)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor7)
        Me.TabPage33.Controls.Add(Me.Label895)
        Me.TabPage33.Controls.Add(Me.PNameSTColor7)
        Me.TabPage33.Controls.Add(Me.Label896)
        Me.TabPage33.Controls.Add(Me.PNameSfnt7)
        Me.TabPage33.Controls.Add(Me.AssignNameChk7)
        Me.TabPage33.Controls.Add(Me.AssignName6)
        Me.TabPage33.Controls.Add(Me.Label1131)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor6)
        Me.TabPage33.Controls.Add(Me.Label1132)
        Me.TabPage33.Controls.Add(Me.PNameSTColor6)
        Me.TabPage33.Controls.Add(Me.Label1133)
        Me.TabPage33.Controls.Add(Me.PNameSfnt6)
        Me.TabPage33.Controls.Add(Me.AssignNameChk6)
        Me.TabPage33.Controls.Add(Me.AssignName5)
        Me.TabPage33.Controls.Add(Me.Label1134)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor5)
        Me.TabPage33.Controls.Add(Me.Label1135)
        Me.TabPage33.Controls.Add(Me.PNameSTColor5)
        Me.TabPage33.Controls.Add(Me.Label1136)
        Me.TabPage33.Controls.Add(Me.PNameSfnt5)
        Me.TabPage33.Controls.Add(Me.AssignNameChk5)
        Me.TabPage33.Controls.Add(Me.Label742)
        Me.TabPage33.Controls.Add(Me.PNameS4)
        Me.TabPage33.Controls.Add(Me.Label798)
        Me.TabPage33.Controls.Add(Me.PNameS3)
        Me.TabPage33.Controls.Add(Me.Label800)
        Me.TabPage33.Controls.Add(Me.PNameS2)
        Me.TabPage33.Controls.Add(Me.Label808)
        Me.TabPage33.Controls.Add(Me.PNameS1)
        Me.TabPage33.Controls.Add(Me.AssignName4)
        Me.TabPage33.Controls.Add(Me.Label707)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor4)
        Me.TabPage33.Controls.Add(Me.Label708)
        Me.TabPage33.Controls.Add(Me.PNameSTColor4)
        Me.TabPage33.Controls.Add(Me.Label738)
        Me.TabPage33.Controls.Add(Me.PNameSfnt4)
        Me.TabPage33.Controls.Add(Me.AssignNameChk4)
        Me.TabPage33.Controls.Add(Me.AssignName3)
        Me.TabPage33.Controls.Add(Me.Label739)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor3)
        Me.TabPage33.Controls.Add(Me.Label740)
        Me.TabPage33.Controls.Add(Me.PNameSTColor3)
        Me.TabPage33.Controls.Add(Me.Label741)
        Me.TabPage33.Controls.Add(Me.PNameSfnt3)
        Me.TabPage33.Controls.Add(Me.AssignNameChk3)
        Me.TabPage33.Controls.Add(Me.AssignName2)
        Me.TabPage33.Controls.Add(Me.Label399)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor2)
        Me.TabPage33.Controls.Add(Me.Label705)
        Me.TabPage33.Controls.Add(Me.PNameSTColor2)
        Me.TabPage33.Controls.Add(Me.Label706)
        Me.TabPage33.Controls.Add(Me.PNameSfnt2)
        Me.TabPage33.Controls.Add(Me.AssignNameChk2)
        Me.TabPage33.Controls.Add(Me.AssignName1)
        Me.TabPage33.Controls.Add(Me.Label398)
        Me.TabPage33.Controls.Add(Me.PNameSTbGColor1)
        Me.TabPage33.Controls.Add(Me.Label390)
        Me.TabPage33.Controls.Add(Me.PNameSTColor1)
        Me.TabPage33.Controls.Add(Me.Label217)
        Me.TabPage33.Controls.Add(Me.PNameSfnt1)
        Me.TabPage33.Controls.Add(Me.AssignNameChk1)
        Me.TabPage33.Controls.Add(Me.Label298)
        Me.TabPage33.Controls.Add(Me.LabelA)
        Me.TabPage33.Controls.Add(Me.Label297)
        Me.TabPage33.Controls.Add(Me.Label299)
        Me.TabPage33.Controls.Add(Me.Label300)
        Me.TabPage33.Controls.Add(Me.Label301)
        Me.TabPage33.Controls.Add(Me.Label302)
        Me.TabPage33.Controls.Add(Me.Label303)
        Me.TabPage33.Controls.Add(Me.Label305)
        Me.TabPage33.Controls.Add(Me.Label306)
        Me.TabPage33.Controls.Add(Me.Label307)
        Me.TabPage33.Controls.Add(Me.Label308)
        Me.TabPage33.Controls.Add(Me.Label309)
        Me.TabPage33.Controls.Add(Me.listboxbtnG)
        Me.TabPage33.Controls.Add(Me.listboxbtnH)
        Me.TabPage33.Controls.Add(Me.listboxbtnI)
        Me.TabPage33.Controls.Add(Me.listboxbtnJ)
        Me.TabPage33.Controls.Add(Me.listboxbtnK)
        Me.TabPage33.Controls.Add(Me.listboxbtnL)
        Me.TabPage33.Controls.Add(Me.listboxbtnM)
        Me.TabPage33.Controls.Add(Me.SoundsResetAM)
        Me.TabPage33.Controls.Add(Me.Label304)
        Me.TabPage33.Controls.Add(Me.listboxbtnA)
        Me.TabPage33.Controls.Add(Me.listboxbtnB)
        Me.TabPage33.Controls.Add(Me.listboxbtnC)
        Me.TabPage33.Controls.Add(Me.listboxbtnD)
        Me.TabPage33.Controls.Add(Me.listboxbtnE)
        Me.TabPage33.Controls.Add(Me.listboxbtnF)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(851, 374)
        Me.TabPage33.TabIndex = 0
        Me.TabPage33.Text = "Sounds Bank I"
        Me.ToolTip2.SetToolTip(Me.TabPage33, "Banco de Sonidos I.")
        'HideListBoxsAll
        Me.HideListBoxsAll.BackColor = System.Drawing.Color.Black
        Me.HideListBoxsAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideListBoxsAll.Image = My.Resources.Resources.arrow_right
        Me.HideListBoxsAll.Location = New System.Drawing.Point(829, 320)
        Me.HideListBoxsAll.Name = "HideListBoxsAll"
        Me.HideListBoxsAll.Size = New System.Drawing.Size(14, 14)
        Me.HideListBoxsAll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HideListBoxsAll.TabIndex = 1882
        Me.HideListBoxsAll.TabStop = False
        Me.ToolTip2.SetToolTip(Me.HideListBoxsAll, "Hide all Letter Assign options for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sound Bank I / II." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las opciones de" & _
                " Asignar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de todas las letras para el  Banco" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Sonidos I / II." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'ViewListBoxsAll
        Me.ViewListBoxsAll.BackColor = System.Drawing.Color.Black
        Me.ViewListBoxsAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewListBoxsAll.Image = My.Resources.Resources.arrow_left
        Me.ViewListBoxsAll.Location = New System.Drawing.Point(829, 4)
        Me.ViewListBoxsAll.Name = "ViewListBoxsAll"
        Me.ViewListBoxsAll.Size = New System.Drawing.Size(14, 14)
        Me.ViewListBoxsAll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewListBoxsAll.TabIndex = 1881
        Me.ViewListBoxsAll.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewListBoxsAll, "View all Letter Assign options for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sound Bank I / II." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las opciones " & _
                "de Asignar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de todas las letras para el Banco de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sonidos I / II.")
        'HideSelecAfter
        Me.HideSelecAfter.AutoSize = True
        Me.HideSelecAfter.BackColor = System.Drawing.Color.Black
        Me.HideSelecAfter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideSelecAfter.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.HideSelecAfter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideSelecAfter.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideSelecAfter.ForeColor = System.Drawing.Color.White
        Me.HideSelecAfter.Location = New System.Drawing.Point(513, 339)
        Me.HideSelecAfter.Name = "HideSelecAfter"
        Me.HideSelecAfter.Size = New System.Drawing.Size(163, 17)
        Me.HideSelecAfter.TabIndex = 1880
        Me.HideSelecAfter.Text = "Hide selections after selected"
        Me.HideSelecAfter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.HideSelecAfter, "Ocultar las selecciones escogidas.")
        Me.HideSelecAfter.UseVisualStyleBackColor = False
        'Label1219
        Me.Label1219.AutoSize = True
        Me.Label1219.BackColor = System.Drawing.Color.Black
        Me.Label1219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1219.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1219.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1219.ForeColor = System.Drawing.Color.White
        Me.Label1219.Location = New System.Drawing.Point(707, 340)
        Me.Label1219.Name = "Label1219"
        Me.Label1219.Size = New System.Drawing.Size(106, 15)
        Me.Label1219.TabIndex = 1879
        Me.Label1219.Text = "Open Players Sender"
        'SelectPlayerToSend
        Me.SelectPlayerToSend.BackColor = System.Drawing.Color.Black
        Me.SelectPlayerToSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectPlayerToSend.Image = My.Resources.Resources.cd
        Me.SelectPlayerToSend.Location = New System.Drawing.Point(687, 339)
        Me.SelectPlayerToSend.Name = "SelectPlayerToSend"
        Me.SelectPlayerToSend.Size = New System.Drawing.Size(16, 16)
        Me.SelectPlayerToSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SelectPlayerToSend.TabIndex = 1878
        Me.SelectPlayerToSend.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SelectPlayerToSend, "Hacer Pelnelia para lanzar el Selector de Reproductores.")
        'SelectionsCollageChk
        Me.SelectionsCollageChk.AutoSize = True
        Me.SelectionsCollageChk.BackColor = System.Drawing.Color.Black
        Me.SelectionsCollageChk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SelectionsCollageChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SelectionsCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionsCollageChk.ForeColor = System.Drawing.Color.White
        Me.SelectionsCollageChk.Location = New System.Drawing.Point(369, 339)
        Me.SelectionsCollageChk.Name = "SelectionsCollageChk"
        Me.SelectionsCollageChk.Size = New System.Drawing.Size(133, 17)
        Me.SelectionsCollageChk.TabIndex = 1877
        Me.SelectionsCollageChk.Text = "View Selections Collage"
        Me.SelectionsCollageChk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.SelectionsCollageChk, "Visualizar el Collage de Selecciones.")
        Me.SelectionsCollageChk.UseVisualStyleBackColor = False
        'Label1217
        Me.Label1217.AutoSize = True
        Me.Label1217.BackColor = System.Drawing.Color.Black
        Me.Label1217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1217.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1217.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1217.ForeColor = System.Drawing.Color.White
        Me.Label1217.Location = New System.Drawing.Point(186, 340)
        Me.Label1217.Name = "Label1217"
        Me.Label1217.Size = New System.Drawing.Size(163, 15)
        Me.Label1217.TabIndex = 1876
        Me.Label1217.Text = "Favorite Selections Save Options."
        'AssignAtrib1
        Me.AssignAtrib1.BackColor = System.Drawing.Color.Black
        Me.AssignAtrib1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AssignAtrib1.Image = My.Resources.Resources.application_side_contract
        Me.AssignAtrib1.Location = New System.Drawing.Point(167, 340)
        Me.AssignAtrib1.Name = "AssignAtrib1"
        Me.AssignAtrib1.Size = New System.Drawing.Size(16, 14)
        Me.AssignAtrib1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AssignAtrib1.TabIndex = 1875
        Me.AssignAtrib1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.AssignAtrib1, "Opciones para guardar Selecciones Favoritas.")
        'ListBoxC
        Me.ListBoxC.AccessibleDescription = ""
        Me.ListBoxC.AllowDrop = True
        Me.ListBoxC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxC.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxC.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxC.ForeColor = System.Drawing.Color.White
        Me.ListBoxC.FormattingEnabled = True
        Me.ListBoxC.Location = New System.Drawing.Point(44, 69)
        Me.ListBoxC.Name = "ListBoxC"
        Me.ListBoxC.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxC.TabIndex = 1504
        Me.ToolTip2.SetToolTip(Me.ListBoxC, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxB
        Me.ListBoxB.AccessibleDescription = ""
        Me.ListBoxB.AllowDrop = True
        Me.ListBoxB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxB.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxB.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxB.ForeColor = System.Drawing.Color.White
        Me.ListBoxB.FormattingEnabled = True
        Me.ListBoxB.Location = New System.Drawing.Point(44, 46)
        Me.ListBoxB.Name = "ListBoxB"
        Me.ListBoxB.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxB.TabIndex = 1503
        Me.ToolTip2.SetToolTip(Me.ListBoxB, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxD
        Me.ListBoxD.AccessibleDescription = ""
        Me.ListBoxD.AllowDrop = True
        Me.ListBoxD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxD.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxD.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxD.ForeColor = System.Drawing.Color.White
        Me.ListBoxD.FormattingEnabled = True
        Me.ListBoxD.Location = New System.Drawing.Point(44, 92)
        Me.ListBoxD.Name = "ListBoxD"
        Me.ListBoxD.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxD.TabIndex = 1505
        Me.ToolTip2.SetToolTip(Me.ListBoxD, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxE
        Me.ListBoxE.AccessibleDescription = ""
        Me.ListBoxE.AllowDrop = True
        Me.ListBoxE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxE.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxE.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxE.ForeColor = System.Drawing.Color.White
        Me.ListBoxE.FormattingEnabled = True
        Me.ListBoxE.Location = New System.Drawing.Point(44, 115)
        Me.ListBoxE.Name = "ListBoxE"
        Me.ListBoxE.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxE.TabIndex = 1506
        Me.ToolTip2.SetToolTip(Me.ListBoxE, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxF
        Me.ListBoxF.AccessibleDescription = ""
        Me.ListBoxF.AllowDrop = True
        Me.ListBoxF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxF.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxF.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxF.ForeColor = System.Drawing.Color.White
        Me.ListBoxF.FormattingEnabled = True
        Me.ListBoxF.Location = New System.Drawing.Point(44, 138)
        Me.ListBoxF.Name = "ListBoxF"
        Me.ListBoxF.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxF.TabIndex = 1507
        Me.ToolTip2.SetToolTip(Me.ListBoxF, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxG
        Me.ListBoxG.AccessibleDescription = ""
        Me.ListBoxG.AllowDrop = True
        Me.ListBoxG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxG.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxG.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxG.ForeColor = System.Drawing.Color.White
        Me.ListBoxG.FormattingEnabled = True
        Me.ListBoxG.Location = New System.Drawing.Point(44, 161)
        Me.ListBoxG.Name = "ListBoxG"
        Me.ListBoxG.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxG.TabIndex = 1508
        Me.ToolTip2.SetToolTip(Me.ListBoxG, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxH
        Me.ListBoxH.AccessibleDescription = ""
        Me.ListBoxH.AllowDrop = True
        Me.ListBoxH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxH.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxH.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxH.ForeColor = System.Drawing.Color.White
        Me.ListBoxH.FormattingEnabled = True
        Me.ListBoxH.Location = New System.Drawing.Point(44, 184)
        Me.ListBoxH.Name = "ListBoxH"
        Me.ListBoxH.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxH.TabIndex = 1509
        Me.ToolTip2.SetToolTip(Me.ListBoxH, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxI
        Me.ListBoxI.AccessibleDescription = ""
        Me.ListBoxI.AllowDrop = True
        Me.ListBoxI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxI.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxI.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxI.ForeColor = System.Drawing.Color.White
        Me.ListBoxI.FormattingEnabled = True
        Me.ListBoxI.Location = New System.Drawing.Point(44, 207)
        Me.ListBoxI.Name = "ListBoxI"
        Me.ListBoxI.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxI.TabIndex = 1510
        Me.ToolTip2.SetToolTip(Me.ListBoxI, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxJ
        Me.ListBoxJ.AccessibleDescription = ""
        Me.ListBoxJ.AllowDrop = True
        Me.ListBoxJ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxJ.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxJ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxJ.ForeColor = System.Drawing.Color.White
        Me.ListBoxJ.FormattingEnabled = True
        Me.ListBoxJ.Location = New System.Drawing.Point(44, 230)
        Me.ListBoxJ.Name = "ListBoxJ"
        Me.ListBoxJ.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxJ.TabIndex = 1511
        Me.ToolTip2.SetToolTip(Me.ListBoxJ, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxK
        Me.ListBoxK.AccessibleDescription = ""
        Me.ListBoxK.AllowDrop = True
        Me.ListBoxK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxK.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxK.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxK.ForeColor = System.Drawing.Color.White
        Me.ListBoxK.FormattingEnabled = True
        Me.ListBoxK.Location = New System.Drawing.Point(44, 253)
        Me.ListBoxK.Name = "ListBoxK"
        Me.ListBoxK.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxK.TabIndex = 1512
        Me.ToolTip2.SetToolTip(Me.ListBoxK, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxL
        Me.ListBoxL.AccessibleDescription = ""
        Me.ListBoxL.AllowDrop = True
        Me.ListBoxL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxL.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxL.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxL.ForeColor = System.Drawing.Color.White
        Me.ListBoxL.FormattingEnabled = True
        Me.ListBoxL.Location = New System.Drawing.Point(44, 276)
        Me.ListBoxL.Name = "ListBoxL"
        Me.ListBoxL.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxL.TabIndex = 1513
        Me.ToolTip2.SetToolTip(Me.ListBoxL, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxM
        Me.ListBoxM.AccessibleDescription = ""
        Me.ListBoxM.AllowDrop = True
        Me.ListBoxM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxM.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxM.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxM.ForeColor = System.Drawing.Color.White
        Me.ListBoxM.FormattingEnabled = True
        Me.ListBoxM.Location = New System.Drawing.Point(44, 299)
        Me.ListBoxM.Name = "ListBoxM"
        Me.ListBoxM.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxM.TabIndex = 1514
        Me.ToolTip2.SetToolTip(Me.ListBoxM, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'ListBoxA
        Me.ListBoxA.AccessibleDescription = ""
        Me.ListBoxA.AllowDrop = True
        Me.ListBoxA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxA.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxA.ForeColor = System.Drawing.Color.White
        Me.ListBoxA.FormattingEnabled = True
        Me.ListBoxA.Location = New System.Drawing.Point(44, 23)
        Me.ListBoxA.Name = "ListBoxA"
        Me.ListBoxA.Size = New System.Drawing.Size(800, 15)
        Me.ListBoxA.TabIndex = 1501
        Me.ToolTip2.SetToolTip(Me.ListBoxA, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'Label1137
        Me.Label1137.AutoSize = True
        Me.Label1137.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1137.ForeColor = System.Drawing.Color.White
        Me.Label1137.Location = New System.Drawing.Point(428, 299)
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Size = New System.Drawing.Size(50, 13)
        Me.Label1137.TabIndex = 1874
        Me.Label1137.Text = "Save Text"
        'PNameS13
        Me.PNameS13.BackColor = System.Drawing.Color.Transparent
        Me.PNameS13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS13.Image = My.Resources.Resources.disk
        Me.PNameS13.Location = New System.Drawing.Point(406, 299)
        Me.PNameS13.Name = "PNameS13"
        Me.PNameS13.Size = New System.Drawing.Size(16, 14)
        Me.PNameS13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS13.TabIndex = 1873
        Me.PNameS13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS13, "Guardar el texto.")
        'Label1138
        Me.Label1138.AutoSize = True
        Me.Label1138.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1138.ForeColor = System.Drawing.Color.White
        Me.Label1138.Location = New System.Drawing.Point(428, 278)
        Me.Label1138.Name = "Label1138"
        Me.Label1138.Size = New System.Drawing.Size(50, 13)
        Me.Label1138.TabIndex = 1872
        Me.Label1138.Text = "Save Text"
        'PNameS12
        Me.PNameS12.BackColor = System.Drawing.Color.Transparent
        Me.PNameS12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS12.Image = My.Resources.Resources.disk
        Me.PNameS12.Location = New System.Drawing.Point(406, 277)
        Me.PNameS12.Name = "PNameS12"
        Me.PNameS12.Size = New System.Drawing.Size(16, 14)
        Me.PNameS12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS12.TabIndex = 1871
        Me.PNameS12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS12, "Guardar el texto.")
        'Label1139
        Me.Label1139.AutoSize = True
        Me.Label1139.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1139.ForeColor = System.Drawing.Color.White
        Me.Label1139.Location = New System.Drawing.Point(427, 253)
        Me.Label1139.Name = "Label1139"
        Me.Label1139.Size = New System.Drawing.Size(50, 13)
        Me.Label1139.TabIndex = 1870
        Me.Label1139.Text = "Save Text"
        'PNameS11
        Me.PNameS11.BackColor = System.Drawing.Color.Transparent
        Me.PNameS11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS11.Image = My.Resources.Resources.disk
        Me.PNameS11.Location = New System.Drawing.Point(405, 253)
        Me.PNameS11.Name = "PNameS11"
        Me.PNameS11.Size = New System.Drawing.Size(16, 14)
        Me.PNameS11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS11.TabIndex = 1869
        Me.PNameS11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS11, "Guardar el texto.")
        'Label1140
        Me.Label1140.AutoSize = True
        Me.Label1140.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1140.ForeColor = System.Drawing.Color.White
        Me.Label1140.Location = New System.Drawing.Point(427, 232)
        Me.Label1140.Name = "Label1140"
        Me.Label1140.Size = New System.Drawing.Size(50, 13)
        Me.Label1140.TabIndex = 1868
        Me.Label1140.Text = "Save Text"
        'PNameS10
        Me.PNameS10.BackColor = System.Drawing.Color.Transparent
        Me.PNameS10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameS10.Image = My.Resources.Resources.disk
        Me.PNameS10.Location = New System.Drawing.Point(405, 231)
        Me.PNameS10.Name = "PNameS10"
        Me.PNameS10.Size = New System.Drawing.Size(16, 14)
        Me.PNameS10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameS10.TabIndex = 1867
        Me.PNameS10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameS10, "Guardar el texto.")
        'AssignName13
        Me.AssignName13.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName13.Location = New System.Drawing.Point(136, 297)
        Me.AssignName13.Name = "AssignName13"
        Me.AssignName13.Size = New System.Drawing.Size(101, 18)
        Me.AssignName13.TabIndex = 1866
        Me.ToolTip2.SetToolTip(Me.AssignName13, "Entrar el nombre de la selección aquí.")
        Me.AssignName13.Visible = False
        'Label1141
        Me.Label1141.AutoSize = True
        Me.Label1141.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1141.ForeColor = System.Drawing.Color.White
        Me.Label1141.Location = New System.Drawing.Point(728, 299)
        Me.Label1141.Name = "Label1141"
        Me.Label1141.Size = New System.Drawing.Size(110, 13)
        Me.Label1141.TabIndex = 1865
        Me.Label1141.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1141, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor13
        Me.PNameSTbGColor13.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor13.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor13.Location = New System.Drawing.Point(707, 299)
        Me.PNameSTbGColor13.Name = "PNameSTbGColor13"
        Me.PNameSTbGColor13.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor13.TabIndex = 1864
        Me.PNameSTbGColor13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor13, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1142
        Me.Label1142.AutoSize = True
        Me.Label1142.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1142.ForeColor = System.Drawing.Color.White
        Me.Label1142.Location = New System.Drawing.Point(636, 299)
        Me.Label1142.Name = "Label1142"
        Me.Label1142.Size = New System.Drawing.Size(53, 13)
        Me.Label1142.TabIndex = 1863
        Me.Label1142.Text = "Text Color"
        'PNameSTColor13
        Me.PNameSTColor13.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor13.Image = My.Resources.Resources.palette
        Me.PNameSTColor13.Location = New System.Drawing.Point(616, 299)
        Me.PNameSTColor13.Name = "PNameSTColor13"
        Me.PNameSTColor13.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor13.TabIndex = 1862
        Me.PNameSTColor13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor13, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1143
        Me.Label1143.AutoSize = True
        Me.Label1143.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1143.ForeColor = System.Drawing.Color.White
        Me.Label1143.Location = New System.Drawing.Point(521, 299)
        Me.Label1143.Name = "Label1143"
        Me.Label1143.Size = New System.Drawing.Size(75, 13)
        Me.Label1143.TabIndex = 1861
        Me.Label1143.Text = "Text Font / Size"
        'PNameSfnt13
        Me.PNameSfnt13.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt13.Image = My.Resources.Resources.font
        Me.PNameSfnt13.Location = New System.Drawing.Point(501, 299)
        Me.PNameSfnt13.Name = "PNameSfnt13"
        Me.PNameSfnt13.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt13.TabIndex = 1860
        Me.PNameSfnt13.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt13, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk13
        Me.AssignNameChk13.AutoSize = True
        Me.AssignNameChk13.FlatAppearance.BorderSize = 0
        Me.AssignNameChk13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk13.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk13.Location = New System.Drawing.Point(249, 297)
        Me.AssignNameChk13.Name = "AssignNameChk13"
        Me.AssignNameChk13.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk13.TabIndex = 1859
        Me.AssignNameChk13.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk13, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk13.UseVisualStyleBackColor = True
        'AssignName12
        Me.AssignName12.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName12.Location = New System.Drawing.Point(136, 274)
        Me.AssignName12.Name = "AssignName12"
        Me.AssignName12.Size = New System.Drawing.Size(101, 18)
        Me.AssignName12.TabIndex = 1858
        Me.ToolTip2.SetToolTip(Me.AssignName12, "Entrar el nombre de la selección aquí.")
        Me.AssignName12.Visible = False
        'Label1144
        Me.Label1144.AutoSize = True
        Me.Label1144.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1144.ForeColor = System.Drawing.Color.White
        Me.Label1144.Location = New System.Drawing.Point(728, 278)
        Me.Label1144.Name = "Label1144"
        Me.Label1144.Size = New System.Drawing.Size(110, 13)
        Me.Label1144.TabIndex = 1857
        Me.Label1144.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1144, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor12
        Me.PNameSTbGColor12.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor12.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor12.Location = New System.Drawing.Point(707, 277)
        Me.PNameSTbGColor12.Name = "PNameSTbGColor12"
        Me.PNameSTbGColor12.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor12.TabIndex = 1856
        Me.PNameSTbGColor12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor12, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1145
        Me.Label1145.AutoSize = True
        Me.Label1145.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1145.ForeColor = System.Drawing.Color.White
        Me.Label1145.Location = New System.Drawing.Point(636, 278)
        Me.Label1145.Name = "Label1145"
        Me.Label1145.Size = New System.Drawing.Size(53, 13)
        Me.Label1145.TabIndex = 1855
        Me.Label1145.Text = "Text Color"
        'PNameSTColor12
        Me.PNameSTColor12.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor12.Image = My.Resources.Resources.palette
        Me.PNameSTColor12.Location = New System.Drawing.Point(616, 277)
        Me.PNameSTColor12.Name = "PNameSTColor12"
        Me.PNameSTColor12.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor12.TabIndex = 1854
        Me.PNameSTColor12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor12, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1146
        Me.Label1146.AutoSize = True
        Me.Label1146.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1146.ForeColor = System.Drawing.Color.White
        Me.Label1146.Location = New System.Drawing.Point(521, 278)
        Me.Label1146.Name = "Label1146"
        Me.Label1146.Size = New System.Drawing.Size(75, 13)
        Me.Label1146.TabIndex = 1853
        Me.Label1146.Text = "Text Font / Size"
        'PNameSfnt12
        Me.PNameSfnt12.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt12.Image = My.Resources.Resources.font
        Me.PNameSfnt12.Location = New System.Drawing.Point(501, 277)
        Me.PNameSfnt12.Name = "PNameSfnt12"
        Me.PNameSfnt12.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt12.TabIndex = 1852
        Me.PNameSfnt12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt12, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk12
        Me.AssignNameChk12.AutoSize = True
        Me.AssignNameChk12.FlatAppearance.BorderSize = 0
        Me.AssignNameChk12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk12.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk12.Location = New System.Drawing.Point(249, 275)
        Me.AssignNameChk12.Name = "AssignNameChk12"
        Me.AssignNameChk12.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk12.TabIndex = 1851
        Me.AssignNameChk12.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk12, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk12.UseVisualStyleBackColor = True
        'AssignName11
        Me.AssignName11.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName11.Location = New System.Drawing.Point(135, 251)
        Me.AssignName11.Name = "AssignName11"
        Me.AssignName11.Size = New System.Drawing.Size(101, 18)
        Me.AssignName11.TabIndex = 1850
        Me.ToolTip2.SetToolTip(Me.AssignName11, "Entrar el nombre de la selección aquí.")
        Me.AssignName11.Visible = False
        'Label1147
        Me.Label1147.AutoSize = True
        Me.Label1147.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1147.ForeColor = System.Drawing.Color.White
        Me.Label1147.Location = New System.Drawing.Point(727, 253)
        Me.Label1147.Name = "Label1147"
        Me.Label1147.Size = New System.Drawing.Size(110, 13)
        Me.Label1147.TabIndex = 1849
        Me.Label1147.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1147, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor11
        Me.PNameSTbGColor11.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor11.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor11.Location = New System.Drawing.Point(706, 253)
        Me.PNameSTbGColor11.Name = "PNameSTbGColor11"
        Me.PNameSTbGColor11.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor11.TabIndex = 1848
        Me.PNameSTbGColor11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor11, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1148
        Me.Label1148.AutoSize = True
        Me.Label1148.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1148.ForeColor = System.Drawing.Color.White
        Me.Label1148.Location = New System.Drawing.Point(635, 253)
        Me.Label1148.Name = "Label1148"
        Me.Label1148.Size = New System.Drawing.Size(53, 13)
        Me.Label1148.TabIndex = 1847
        Me.Label1148.Text = "Text Color"
        'PNameSTColor11
        Me.PNameSTColor11.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor11.Image = My.Resources.Resources.palette
        Me.PNameSTColor11.Location = New System.Drawing.Point(615, 253)
        Me.PNameSTColor11.Name = "PNameSTColor11"
        Me.PNameSTColor11.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTColor11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTColor11.TabIndex = 1846
        Me.PNameSTColor11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTColor11, "Cambiar el color del texto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que se visualizará al frente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        'Label1149
        Me.Label1149.AutoSize = True
        Me.Label1149.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1149.ForeColor = System.Drawing.Color.White
        Me.Label1149.Location = New System.Drawing.Point(520, 253)
        Me.Label1149.Name = "Label1149"
        Me.Label1149.Size = New System.Drawing.Size(75, 13)
        Me.Label1149.TabIndex = 1845
        Me.Label1149.Text = "Text Font / Size"
        'PNameSfnt11
        Me.PNameSfnt11.BackColor = System.Drawing.Color.Transparent
        Me.PNameSfnt11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSfnt11.Image = My.Resources.Resources.font
        Me.PNameSfnt11.Location = New System.Drawing.Point(500, 253)
        Me.PNameSfnt11.Name = "PNameSfnt11"
        Me.PNameSfnt11.Size = New System.Drawing.Size(16, 14)
        Me.PNameSfnt11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSfnt11.TabIndex = 1844
        Me.PNameSfnt11.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSfnt11, "Cambiar el estilo y tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'AssignNameChk11
        Me.AssignNameChk11.AutoSize = True
        Me.AssignNameChk11.FlatAppearance.BorderSize = 0
        Me.AssignNameChk11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignNameChk11.ForeColor = System.Drawing.Color.White
        Me.AssignNameChk11.Location = New System.Drawing.Point(248, 251)
        Me.AssignNameChk11.Name = "AssignNameChk11"
        Me.AssignNameChk11.Size = New System.Drawing.Size(140, 17)
        Me.AssignNameChk11.TabIndex = 1843
        Me.AssignNameChk11.Text = "Assign Name to Selection"
        Me.ToolTip2.SetToolTip(Me.AssignNameChk11, "Asignarle un nombre a la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Nombre se verá al Frente en el Collage.")
        Me.AssignNameChk11.UseVisualStyleBackColor = True
        'AssignName10
        Me.AssignName10.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignName10.Location = New System.Drawing.Point(135, 228)
        Me.AssignName10.Name = "AssignName10"
        Me.AssignName10.Size = New System.Drawing.Size(101, 18)
        Me.AssignName10.TabIndex = 1842
        Me.ToolTip2.SetToolTip(Me.AssignName10, "Entrar el nombre de la selección aquí.")
        Me.AssignName10.Visible = False
        'Label1150
        Me.Label1150.AutoSize = True
        Me.Label1150.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1150.ForeColor = System.Drawing.Color.White
        Me.Label1150.Location = New System.Drawing.Point(727, 232)
        Me.Label1150.Name = "Label1150"
        Me.Label1150.Size = New System.Drawing.Size(110, 13)
        Me.Label1150.TabIndex = 1841
        Me.Label1150.Text = "Text Background Color"
        Me.ToolTip2.SetToolTip(Me.Label1150, "Click to view Assign Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para visualizar las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Asignar.")
        'PNameSTbGColor10
        Me.PNameSTbGColor10.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTbGColor10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTbGColor10.Image = My.Resources.Resources.palette
        Me.PNameSTbGColor10.Location = New System.Drawing.Point(706, 231)
        Me.PNameSTbGColor10.Name = "PNameSTbGColor10"
        Me.PNameSTbGColor10.Size = New System.Drawing.Size(16, 14)
        Me.PNameSTbGColor10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PNameSTbGColor10.TabIndex = 1840
        Me.PNameSTbGColor10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PNameSTbGColor10, "Cambiar el color del trasfondo del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "texto que se visualizará al frente.")
        'Label1151
        Me.Label1151.AutoSize = True
        Me.Label1151.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1151.ForeColor = System.Drawing.Color.White
        Me.Label1151.Location = New System.Drawing.Point(635, 232)
        Me.Label1151.Name = "Label1151"
        Me.Label1151.Size = New System.Drawing.Size(53, 13)
        Me.Label1151.TabIndex = 1839
        Me.Label1151.Text = "Text Color"
        'PNameSTColor10
        Me.PNameSTColor10.BackColor = System.Drawing.Color.Transparent
        Me.PNameSTColor10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNameSTColor10.Image = My.Resources.Resources.palette
    End Sub

End Class
