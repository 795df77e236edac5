Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Me.ExternalSelecAll2.Size = New System.Drawing.Size(12, 11)
        Me.ExternalSelecAll2.TabIndex = 1942
        Me.ToolTip2.SetToolTip(Me.ExternalSelecAll2, "Seleccionar movimiento para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía del Monitor Externo.")
        Me.ExternalSelecAll2.UseVisualStyleBackColor = True
        '
        'picsizemovPos5
        '
        Me.picsizemovPos5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos5.AutoSize = True
        Me.picsizemovPos5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos5.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos5.Location = New System.Drawing.Point(248, 32)
        Me.picsizemovPos5.Name = "picsizemovPos5"
        Me.picsizemovPos5.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos5.TabIndex = 1943
        Me.ToolTip2.SetToolTip(Me.picsizemovPos5, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar pa" & _
                "ra Incrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos5.UseVisualStyleBackColor = True
        '
        'picsizemovNeg5
        '
        Me.picsizemovNeg5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg5.AutoSize = True
        Me.picsizemovNeg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg5.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg5.Location = New System.Drawing.Point(269, 32)
        Me.picsizemovNeg5.Name = "picsizemovNeg5"
        Me.picsizemovNeg5.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg5.TabIndex = 1944
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg5, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciona" & _
                "r para Reducir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg5.UseVisualStyleBackColor = True
        '
        'picsizemovPos6
        '
        Me.picsizemovPos6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos6.AutoSize = True
        Me.picsizemovPos6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos6.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos6.Location = New System.Drawing.Point(248, 57)
        Me.picsizemovPos6.Name = "picsizemovPos6"
        Me.picsizemovPos6.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos6.TabIndex = 1945
        Me.ToolTip2.SetToolTip(Me.picsizemovPos6, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar pa" & _
                "ra Incrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos6.UseVisualStyleBackColor = True
        '
        'picsizemovNeg6
        '
        Me.picsizemovNeg6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg6.AutoSize = True
        Me.picsizemovNeg6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg6.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg6.Location = New System.Drawing.Point(269, 57)
        Me.picsizemovNeg6.Name = "picsizemovNeg6"
        Me.picsizemovNeg6.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg6.TabIndex = 1946
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg6, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciona" & _
                "r para Reducir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg6.UseVisualStyleBackColor = True
        '
        'picsizemovPos7
        '
        Me.picsizemovPos7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos7.AutoSize = True
        Me.picsizemovPos7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos7.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos7.Location = New System.Drawing.Point(248, 82)
        Me.picsizemovPos7.Name = "picsizemovPos7"
        Me.picsizemovPos7.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos7.TabIndex = 1947
        Me.ToolTip2.SetToolTip(Me.picsizemovPos7, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar pa" & _
                "ra Incrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovPos7.UseVisualStyleBackColor = True
        '
        'picsizemovNeg7
        '
        Me.picsizemovNeg7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg7.AutoSize = True
        Me.picsizemovNeg7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg7.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg7.Location = New System.Drawing.Point(269, 82)
        Me.picsizemovNeg7.Name = "picsizemovNeg7"
        Me.picsizemovNeg7.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg7.TabIndex = 1948
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg7, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciona" & _
                "r para Reducir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg7.UseVisualStyleBackColor = True
        '
        'picsizemovPos8
        '
        Me.picsizemovPos8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovPos8.AutoSize = True
        Me.picsizemovPos8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovPos8.ForeColor = System.Drawing.Color.White
        Me.picsizemovPos8.Location = New System.Drawing.Point(248, 107)
        Me.picsizemovPos8.Name = "picsizemovPos8"
        Me.picsizemovPos8.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovPos8.TabIndex = 1949
        Me.ToolTip2.SetToolTip(Me.picsizemovPos8, "Select to Increment Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar pa" & _
                "ra Incrementar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto.")
        Me.picsizemovPos8.UseVisualStyleBackColor = True
        '
        'picsizemovNeg8
        '
        Me.picsizemovNeg8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picsizemovNeg8.AutoSize = True
        Me.picsizemovNeg8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picsizemovNeg8.ForeColor = System.Drawing.Color.White
        Me.picsizemovNeg8.Location = New System.Drawing.Point(269, 107)
        Me.picsizemovNeg8.Name = "picsizemovNeg8"
        Me.picsizemovNeg8.Size = New System.Drawing.Size(12, 11)
        Me.picsizemovNeg8.TabIndex = 1950
        Me.ToolTip2.SetToolTip(Me.picsizemovNeg8, "Select to Decrease Picture Box Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciona" & _
                "r para Reducir el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño de la Caja de la Foto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.picsizemovNeg8.UseVisualStyleBackColor = True
        '
        'Label614
        '
        Me.Label614.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label614.AutoSize = True
        Me.Label614.ForeColor = System.Drawing.Color.White
        Me.Label614.Location = New System.Drawing.Point(248, 6)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(12, 13)
        Me.Label614.TabIndex = 1951
        Me.Label614.Text = "+"
        '
        'Label654
        '
        Me.Label654.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label654.AutoSize = True
        Me.Label654.ForeColor = System.Drawing.Color.White
        Me.Label654.Location = New System.Drawing.Point(270, 6)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(10, 13)
        Me.Label654.TabIndex = 1952
        Me.Label654.Text = "-"
        '
        'Label897
        '
        Me.Label897.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label897.AutoSize = True
        Me.Label897.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label897.Location = New System.Drawing.Point(4, 6)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(48, 13)
        Me.Label897.TabIndex = 1953
        Me.Label897.Text = "Picture #"
        '
        'LoadFrameTxtCont2
        '
        Me.LoadFrameTxtCont2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadFrameTxtCont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadFrameTxtCont2.FlatAppearance.BorderSize = 0
        Me.LoadFrameTxtCont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadFrameTxtCont2.Image = My.Resources.Resources.bullet_add_1
        Me.LoadFrameTxtCont2.Location = New System.Drawing.Point(247, 133)
        Me.LoadFrameTxtCont2.Name = "LoadFrameTxtCont2"
        Me.LoadFrameTxtCont2.Size = New System.Drawing.Size(14, 16)
        Me.LoadFrameTxtCont2.TabIndex = 1954
        Me.ToolTip2.SetToolTip(Me.LoadFrameTxtCont2, "Load the Frame Text Controller." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Controlador de los Cuadros y Textos.")
        Me.LoadFrameTxtCont2.UseVisualStyleBackColor = True
        '
        'CloseFrameTxtCont2
        '
        Me.CloseFrameTxtCont2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseFrameTxtCont2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseFrameTxtCont2.FlatAppearance.BorderSize = 0
        Me.CloseFrameTxtCont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseFrameTxtCont2.Image = My.Resources.Resources.bullet_add_2
        Me.CloseFrameTxtCont2.Location = New System.Drawing.Point(268, 133)
        Me.CloseFrameTxtCont2.Name = "CloseFrameTxtCont2"
        Me.CloseFrameTxtCont2.Size = New System.Drawing.Size(14, 16)
        Me.CloseFrameTxtCont2.TabIndex = 1955
        Me.ToolTip2.SetToolTip(Me.CloseFrameTxtCont2, "Close the Frame Text Controller." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Controlador de los Cuadros y Textos.")
        Me.CloseFrameTxtCont2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage5.ForeColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(845, 163)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Players,  Players Video Screen / Movement Options"
        Me.ToolTip1.SetToolTip(Me.TabPage5, "Visualizadores / Movimientos de Reproductores.")
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 10
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0178!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.018!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.838232!))
        Me.TableLayoutPanel3.Controls.Add(Me.SaveAllChngs, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprodAllChk, 9, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label586, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label576, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP8, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP7, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer8, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer7, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP6, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer6, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer5, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP5, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer4, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer3, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP4, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer2, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP3, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP1, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.movingP2, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.viewPlayer1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod3, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod4, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod5, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod6, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod7, 7, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod8, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label485, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label487, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label488, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label489, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label490, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label491, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label492, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label493, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label569, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label581, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.ViewReprod2, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn2, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn8, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn7, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn6, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn5, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn4, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn3, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PlayerScrn1, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.MovingScrnPActiv, 9, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.SelectAllpMoving, 9, 3)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(837, 155)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'SaveAllChngs
        '
        Me.SaveAllChngs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveAllChngs.BackColor = System.Drawing.Color.Black
        Me.SaveAllChngs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveAllChngs.Image = My.Resources.Resources.drive_disk
        Me.SaveAllChngs.Location = New System.Drawing.Point(790, 68)
        Me.SaveAllChngs.Name = "SaveAllChngs"
        Me.SaveAllChngs.Size = New System.Drawing.Size(13, 15)
        Me.SaveAllChngs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveAllChngs.TabIndex = 1909
        Me.SaveAllChngs.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SaveAllChngs, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ViewReprodAllChk
        '
        Me.ViewReprodAllChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprodAllChk.AutoSize = True
        Me.ViewReprodAllChk.BackColor = System.Drawing.Color.Black
        Me.ViewReprodAllChk.FlatAppearance.BorderSize = 0
        Me.ViewReprodAllChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ViewReprodAllChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprodAllChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprodAllChk.ForeColor = System.Drawing.Color.White
        Me.ViewReprodAllChk.Location = New System.Drawing.Point(790, 40)
        Me.ViewReprodAllChk.Name = "ViewReprodAllChk"
        Me.ViewReprodAllChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprodAllChk.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprodAllChk.TabIndex = 1702
        Me.ToolTip2.SetToolTip(Me.ViewReprodAllChk, "Seleccionar todos los Reproductores.")
        Me.ViewReprodAllChk.UseVisualStyleBackColor = False
        '
        'Label586
        '
        Me.Label586.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label586.AutoSize = True
        Me.Label586.BackColor = System.Drawing.Color.Transparent
        Me.Label586.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label586.Location = New System.Drawing.Point(4, 131)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(38, 13)
        Me.Label586.TabIndex = 1767
        Me.Label586.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label576
        '
        Me.Label576.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label576.AutoSize = True
        Me.Label576.BackColor = System.Drawing.Color.Transparent
        Me.Label576.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.ForeColor = System.Drawing.Color.White
        Me.Label576.Location = New System.Drawing.Point(765, 9)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(62, 13)
        Me.Label576.TabIndex = 1700
        Me.Label576.Text = "Activate All."
        '
        'movingP8
        '
        Me.movingP8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP8.AutoSize = True
        Me.movingP8.BackColor = System.Drawing.Color.Black
        Me.movingP8.FlatAppearance.BorderSize = 0
        Me.movingP8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP8.ForeColor = System.Drawing.Color.White
        Me.movingP8.Location = New System.Drawing.Point(709, 100)
        Me.movingP8.Name = "movingP8"
        Me.movingP8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP8.Size = New System.Drawing.Size(12, 11)
        Me.movingP8.TabIndex = 1699
        Me.ToolTip2.SetToolTip(Me.movingP8, "Seleccionar.")
        Me.movingP8.UseVisualStyleBackColor = False
        '
        'movingP7
        '
        Me.movingP7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP7.AutoSize = True
        Me.movingP7.BackColor = System.Drawing.Color.Black
        Me.movingP7.FlatAppearance.BorderSize = 0
        Me.movingP7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP7.ForeColor = System.Drawing.Color.White
        Me.movingP7.Location = New System.Drawing.Point(626, 100)
        Me.movingP7.Name = "movingP7"
        Me.movingP7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP7.Size = New System.Drawing.Size(12, 11)
        Me.movingP7.TabIndex = 1698
        Me.ToolTip2.SetToolTip(Me.movingP7, "Seleccionar.")
        Me.movingP7.UseVisualStyleBackColor = False
        '
        'viewPlayer8
        '
        Me.viewPlayer8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer8.BackColor = System.Drawing.Color.Black
        Me.viewPlayer8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer8.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer8.Location = New System.Drawing.Point(708, 68)
        Me.viewPlayer8.Name = "viewPlayer8"
        Me.viewPlayer8.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer8.TabIndex = 1667
        Me.viewPlayer8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer8, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'viewPlayer7
        '
        Me.viewPlayer7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer7.BackColor = System.Drawing.Color.Black
        Me.viewPlayer7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer7.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer7.Location = New System.Drawing.Point(625, 68)
        Me.viewPlayer7.Name = "viewPlayer7"
        Me.viewPlayer7.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer7.TabIndex = 1666
        Me.viewPlayer7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer7, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'movingP6
        '
        Me.movingP6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP6.AutoSize = True
        Me.movingP6.BackColor = System.Drawing.Color.Black
        Me.movingP6.FlatAppearance.BorderSize = 0
        Me.movingP6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP6.ForeColor = System.Drawing.Color.White
        Me.movingP6.Location = New System.Drawing.Point(543, 100)
        Me.movingP6.Name = "movingP6"
        Me.movingP6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP6.Size = New System.Drawing.Size(12, 11)
        Me.movingP6.TabIndex = 1697
        Me.ToolTip2.SetToolTip(Me.movingP6, "Seleccionar.")
        Me.movingP6.UseVisualStyleBackColor = False
        '
        'viewPlayer6
        '
        Me.viewPlayer6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer6.BackColor = System.Drawing.Color.Black
        Me.viewPlayer6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer6.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer6.Location = New System.Drawing.Point(542, 68)
        Me.viewPlayer6.Name = "viewPlayer6"
        Me.viewPlayer6.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer6.TabIndex = 1665
        Me.viewPlayer6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer6, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'viewPlayer5
        '
        Me.viewPlayer5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer5.BackColor = System.Drawing.Color.Black
        Me.viewPlayer5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer5.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer5.Location = New System.Drawing.Point(459, 68)
        Me.viewPlayer5.Name = "viewPlayer5"
        Me.viewPlayer5.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer5.TabIndex = 1664
        Me.viewPlayer5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer5, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'movingP5
        '
        Me.movingP5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP5.AutoSize = True
        Me.movingP5.BackColor = System.Drawing.Color.Black
        Me.movingP5.FlatAppearance.BorderSize = 0
        Me.movingP5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP5.ForeColor = System.Drawing.Color.White
        Me.movingP5.Location = New System.Drawing.Point(460, 100)
        Me.movingP5.Name = "movingP5"
        Me.movingP5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP5.Size = New System.Drawing.Size(12, 11)
        Me.movingP5.TabIndex = 1696
        Me.ToolTip2.SetToolTip(Me.movingP5, "Seleccionar.")
        Me.movingP5.UseVisualStyleBackColor = False
        '
        'viewPlayer4
        '
        Me.viewPlayer4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer4.BackColor = System.Drawing.Color.Black
        Me.viewPlayer4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer4.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer4.Location = New System.Drawing.Point(376, 68)
        Me.viewPlayer4.Name = "viewPlayer4"
        Me.viewPlayer4.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer4.TabIndex = 1663
        Me.viewPlayer4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer4, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'viewPlayer3
        '
        Me.viewPlayer3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer3.BackColor = System.Drawing.Color.Black
        Me.viewPlayer3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer3.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer3.Location = New System.Drawing.Point(293, 68)
        Me.viewPlayer3.Name = "viewPlayer3"
        Me.viewPlayer3.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer3.TabIndex = 1662
        Me.viewPlayer3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer3, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'movingP4
        '
        Me.movingP4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP4.AutoSize = True
        Me.movingP4.BackColor = System.Drawing.Color.Black
        Me.movingP4.FlatAppearance.BorderSize = 0
        Me.movingP4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP4.ForeColor = System.Drawing.Color.White
        Me.movingP4.Location = New System.Drawing.Point(377, 100)
        Me.movingP4.Name = "movingP4"
        Me.movingP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP4.Size = New System.Drawing.Size(12, 11)
        Me.movingP4.TabIndex = 1695
        Me.ToolTip2.SetToolTip(Me.movingP4, "Seleccionar.")
        Me.movingP4.UseVisualStyleBackColor = False
        '
        'viewPlayer2
        '
        Me.viewPlayer2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer2.BackColor = System.Drawing.Color.Black
        Me.viewPlayer2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer2.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer2.Location = New System.Drawing.Point(210, 68)
        Me.viewPlayer2.Name = "viewPlayer2"
        Me.viewPlayer2.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer2.TabIndex = 1661
        Me.viewPlayer2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer2, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor.")
        '
        'movingP3
        '
        Me.movingP3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP3.AutoSize = True
        Me.movingP3.BackColor = System.Drawing.Color.Black
        Me.movingP3.FlatAppearance.BorderSize = 0
        Me.movingP3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP3.ForeColor = System.Drawing.Color.White
        Me.movingP3.Location = New System.Drawing.Point(294, 100)
        Me.movingP3.Name = "movingP3"
        Me.movingP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP3.Size = New System.Drawing.Size(12, 11)
        Me.movingP3.TabIndex = 1694
        Me.ToolTip2.SetToolTip(Me.movingP3, "Seleccionar.")
        Me.movingP3.UseVisualStyleBackColor = False
        '
        'movingP1
        '
        Me.movingP1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP1.AutoSize = True
        Me.movingP1.BackColor = System.Drawing.Color.Black
        Me.movingP1.FlatAppearance.BorderSize = 0
        Me.movingP1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP1.ForeColor = System.Drawing.Color.White
        Me.movingP1.Location = New System.Drawing.Point(128, 100)
        Me.movingP1.Name = "movingP1"
        Me.movingP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP1.Size = New System.Drawing.Size(12, 11)
        Me.movingP1.TabIndex = 1691
        Me.ToolTip2.SetToolTip(Me.movingP1, "Seleccionar.")
        Me.movingP1.UseVisualStyleBackColor = False
        '
        'movingP2
        '
        Me.movingP2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.movingP2.AutoSize = True
        Me.movingP2.BackColor = System.Drawing.Color.Black
        Me.movingP2.FlatAppearance.BorderSize = 0
        Me.movingP2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.movingP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.movingP2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movingP2.ForeColor = System.Drawing.Color.White
        Me.movingP2.Location = New System.Drawing.Point(211, 100)
        Me.movingP2.Name = "movingP2"
        Me.movingP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.movingP2.Size = New System.Drawing.Size(12, 11)
        Me.movingP2.TabIndex = 1693
        Me.ToolTip2.SetToolTip(Me.movingP2, "Seleccionar.")
        Me.movingP2.UseVisualStyleBackColor = False
        '
        'viewPlayer1
        '
        Me.viewPlayer1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.viewPlayer1.BackColor = System.Drawing.Color.Black
        Me.viewPlayer1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewPlayer1.Image = My.Resources.Resources.drive_disk
        Me.viewPlayer1.Location = New System.Drawing.Point(127, 68)
        Me.viewPlayer1.Name = "viewPlayer1"
        Me.viewPlayer1.Size = New System.Drawing.Size(13, 15)
        Me.viewPlayer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.viewPlayer1.TabIndex = 1660
        Me.viewPlayer1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.viewPlayer1, "Guardar la visibilidad del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor.")
        '
        'ViewReprod1
        '
        Me.ViewReprod1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod1.AutoSize = True
        Me.ViewReprod1.BackColor = System.Drawing.Color.Black
        Me.ViewReprod1.Checked = True
        Me.ViewReprod1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewReprod1.FlatAppearance.BorderSize = 0
        Me.ViewReprod1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod1.ForeColor = System.Drawing.Color.White
        Me.ViewReprod1.Location = New System.Drawing.Point(128, 40)
        Me.ViewReprod1.Name = "ViewReprod1"
        Me.ViewReprod1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod1.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod1.TabIndex = 1653
        Me.ToolTip2.SetToolTip(Me.ViewReprod1, "Seleccionar el Reproductor 1.")
        Me.ViewReprod1.UseVisualStyleBackColor = False
        '
        'ViewReprod3
        '
        Me.ViewReprod3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod3.AutoSize = True
        Me.ViewReprod3.BackColor = System.Drawing.Color.Black
        Me.ViewReprod3.FlatAppearance.BorderSize = 0
        Me.ViewReprod3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod3.ForeColor = System.Drawing.Color.White
        Me.ViewReprod3.Location = New System.Drawing.Point(294, 40)
        Me.ViewReprod3.Name = "ViewReprod3"
        Me.ViewReprod3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod3.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod3.TabIndex = 1654
        Me.ToolTip2.SetToolTip(Me.ViewReprod3, "Seleccionar el Reproductor 3.")
        Me.ViewReprod3.UseVisualStyleBackColor = False
        '
        'ViewReprod4
        '
        Me.ViewReprod4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod4.AutoSize = True
        Me.ViewReprod4.BackColor = System.Drawing.Color.Black
        Me.ViewReprod4.FlatAppearance.BorderSize = 0
        Me.ViewReprod4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod4.ForeColor = System.Drawing.Color.White
        Me.ViewReprod4.Location = New System.Drawing.Point(377, 40)
        Me.ViewReprod4.Name = "ViewReprod4"
        Me.ViewReprod4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod4.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod4.TabIndex = 1655
        Me.ToolTip2.SetToolTip(Me.ViewReprod4, "Seleccionar el Reproductor 4.")
        Me.ViewReprod4.UseVisualStyleBackColor = False
        '
        'ViewReprod5
        '
        Me.ViewReprod5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod5.AutoSize = True
        Me.ViewReprod5.BackColor = System.Drawing.Color.Black
        Me.ViewReprod5.FlatAppearance.BorderSize = 0
        Me.ViewReprod5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod5.ForeColor = System.Drawing.Color.White
        Me.ViewReprod5.Location = New System.Drawing.Point(460, 40)
        Me.ViewReprod5.Name = "ViewReprod5"
        Me.ViewReprod5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod5.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod5.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.ViewReprod5, "Seleccionar el Reproductor 5.")
        Me.ViewReprod5.UseVisualStyleBackColor = False
        '
        'ViewReprod6
        '
        Me.ViewReprod6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod6.AutoSize = True
        Me.ViewReprod6.BackColor = System.Drawing.Color.Black
        Me.ViewReprod6.FlatAppearance.BorderSize = 0
        Me.ViewReprod6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod6.ForeColor = System.Drawing.Color.White
        Me.ViewReprod6.Location = New System.Drawing.Point(543, 40)
        Me.ViewReprod6.Name = "ViewReprod6"
        Me.ViewReprod6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod6.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod6.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.ViewReprod6, "Seleccionar el Reproductor 6.")
        Me.ViewReprod6.UseVisualStyleBackColor = False
        '
        'ViewReprod7
        '
        Me.ViewReprod7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod7.AutoSize = True
        Me.ViewReprod7.BackColor = System.Drawing.Color.Black
        Me.ViewReprod7.FlatAppearance.BorderSize = 0
        Me.ViewReprod7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod7.ForeColor = System.Drawing.Color.White
        Me.ViewReprod7.Location = New System.Drawing.Point(626, 40)
        Me.ViewReprod7.Name = "ViewReprod7"
        Me.ViewReprod7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod7.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod7.TabIndex = 1658
        Me.ToolTip2.SetToolTip(Me.ViewReprod7, "Seleccionar el Reproductor 7.")
        Me.ViewReprod7.UseVisualStyleBackColor = False
        '
        'ViewReprod8
        '
        Me.ViewReprod8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod8.AutoSize = True
        Me.ViewReprod8.BackColor = System.Drawing.Color.Black
        Me.ViewReprod8.FlatAppearance.BorderSize = 0
        Me.ViewReprod8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod8.ForeColor = System.Drawing.Color.White
        Me.ViewReprod8.Location = New System.Drawing.Point(709, 40)
        Me.ViewReprod8.Name = "ViewReprod8"
        Me.ViewReprod8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod8.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod8.TabIndex = 1659
        Me.ToolTip2.SetToolTip(Me.ViewReprod8, "Seleccionar el Reproductor 8.")
        Me.ViewReprod8.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label49.Location = New System.Drawing.Point(692, 9)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 1760
        Me.Label49.Text = "Player 8"
        '
        'Label485
        '
        Me.Label485.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label485.AutoSize = True
        Me.Label485.BackColor = System.Drawing.Color.Transparent
        Me.Label485.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label485.Location = New System.Drawing.Point(609, 9)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(45, 13)
        Me.Label485.TabIndex = 1759
        Me.Label485.Text = "Player 7"
        '
        'Label487
        '
        Me.Label487.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label487.AutoSize = True
        Me.Label487.BackColor = System.Drawing.Color.Transparent
        Me.Label487.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label487.Location = New System.Drawing.Point(526, 9)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(45, 13)
        Me.Label487.TabIndex = 1758
        Me.Label487.Text = "Player 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label488
        '
        Me.Label488.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label488.AutoSize = True
        Me.Label488.BackColor = System.Drawing.Color.Transparent
        Me.Label488.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label488.Location = New System.Drawing.Point(443, 9)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(45, 13)
        Me.Label488.TabIndex = 1757
        Me.Label488.Text = "Player 5"
        '
        'Label489
        '
        Me.Label489.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label489.AutoSize = True
        Me.Label489.BackColor = System.Drawing.Color.Transparent
        Me.Label489.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label489.Location = New System.Drawing.Point(360, 9)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(45, 13)
        Me.Label489.TabIndex = 1756
        Me.Label489.Text = "Player 4"
        '
        'Label490
        '
        Me.Label490.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label490.AutoSize = True
        Me.Label490.BackColor = System.Drawing.Color.Transparent
        Me.Label490.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label490.Location = New System.Drawing.Point(277, 9)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(45, 13)
        Me.Label490.TabIndex = 1755
        Me.Label490.Text = "Player 3"
        '
        'Label491
        '
        Me.Label491.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label491.AutoSize = True
        Me.Label491.BackColor = System.Drawing.Color.Transparent
        Me.Label491.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label491.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label491.Location = New System.Drawing.Point(194, 9)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(45, 13)
        Me.Label491.TabIndex = 1754
        Me.Label491.Text = "Player 2"
        '
        'Label492
        '
        Me.Label492.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label492.AutoSize = True
        Me.Label492.BackColor = System.Drawing.Color.Transparent
        Me.Label492.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label492.Location = New System.Drawing.Point(111, 9)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(45, 13)
        Me.Label492.TabIndex = 1753
        Me.Label492.Text = "Player 1"
        '
        'Label493
        '
        Me.Label493.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label493.AutoSize = True
        Me.Label493.BackColor = System.Drawing.Color.Transparent
        Me.Label493.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label493.Location = New System.Drawing.Point(4, 39)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(62, 13)
        Me.Label493.TabIndex = 1764
        Me.Label493.Text = "View Player" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label569
        '
        Me.Label569.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label569.AutoSize = True
        Me.Label569.BackColor = System.Drawing.Color.Transparent
        Me.Label569.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label569.Location = New System.Drawing.Point(4, 69)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(72, 13)
        Me.Label569.TabIndex = 1763
        Me.Label569.Text = "Save Visibility"
        '
        'Label581
        '
        Me.Label581.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label581.AutoSize = True
        Me.Label581.BackColor = System.Drawing.Color.Transparent
        Me.Label581.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label581.Location = New System.Drawing.Point(4, 99)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(69, 13)
        Me.Label581.TabIndex = 1765
        Me.Label581.Text = "In Movement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ViewReprod2
        '
        Me.ViewReprod2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewReprod2.AutoSize = True
        Me.ViewReprod2.BackColor = System.Drawing.Color.Black
        Me.ViewReprod2.FlatAppearance.BorderSize = 0
        Me.ViewReprod2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewReprod2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReprod2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReprod2.ForeColor = System.Drawing.Color.White
        Me.ViewReprod2.Location = New System.Drawing.Point(211, 40)
        Me.ViewReprod2.Name = "ViewReprod2"
        Me.ViewReprod2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewReprod2.Size = New System.Drawing.Size(12, 11)
        Me.ViewReprod2.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.ViewReprod2, "Seleccionar el Reproductor 2.")
        Me.ViewReprod2.UseVisualStyleBackColor = False
        '
        'PlayerScrn2
        '
        Me.PlayerScrn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn2.Location = New System.Drawing.Point(194, 127)
        Me.PlayerScrn2.MaxLength = 6
        Me.PlayerScrn2.Name = "PlayerScrn2"
        Me.PlayerScrn2.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn2.TabIndex = 1775
        Me.PlayerScrn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PlayerScrn2, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn8
        '
        Me.PlayerScrn8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn8.Location = New System.Drawing.Point(692, 127)
        Me.PlayerScrn8.MaxLength = 6
        Me.PlayerScrn8.Name = "PlayerScrn8"
        Me.PlayerScrn8.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn8.TabIndex = 1781
        Me.PlayerScrn8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PlayerScrn8, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn7
        '
        Me.PlayerScrn7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn7.Location = New System.Drawing.Point(609, 127)
        Me.PlayerScrn7.MaxLength = 6
        Me.PlayerScrn7.Name = "PlayerScrn7"
        Me.PlayerScrn7.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn7.TabIndex = 1780
        Me.PlayerScrn7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PlayerScrn7, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn6
        '
        Me.PlayerScrn6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn6.Location = New System.Drawing.Point(526, 127)
        Me.PlayerScrn6.MaxLength = 6
        Me.PlayerScrn6.Name = "PlayerScrn6"
        Me.PlayerScrn6.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn6.TabIndex = 1779
        Me.PlayerScrn6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PlayerScrn6, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn5
        '
        Me.PlayerScrn5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
