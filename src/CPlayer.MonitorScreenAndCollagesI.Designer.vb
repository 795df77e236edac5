Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        'Label604
        '
        Label604.Anchor = System.Windows.Forms.AnchorStyles.None
        Label604.AutoSize = True
        Label604.ForeColor = System.Drawing.Color.White
        Me.Label604.Location = New System.Drawing.Point(215, 10)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(73, 13)
        Me.Label604.TabIndex = 0
        Me.Label604.Text = "Screen Border"
        '
        'ElimExtBorder1
        '
        ElimExtBorder1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ElimExtBorder1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimExtBorder1.FlatAppearance.BorderSize = 0
        Me.ElimExtBorder1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ElimExtBorder1.Image = My.Resources.Resources.power_on
        Me.ElimExtBorder1.Location = New System.Drawing.Point(298, 8)
        Me.ElimExtBorder1.Name = "ElimExtBorder1"
        Me.ElimExtBorder1.Size = New System.Drawing.Size(18, 18)
        Me.ElimExtBorder1.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ElimExtBorder1, "Ver el borde del Marco del Monitor Externo.")
        Me.ElimExtBorder1.UseVisualStyleBackColor = True
        '
        'ElimExtBorder2
        '
        ElimExtBorder2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ElimExtBorder2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimExtBorder2.FlatAppearance.BorderSize = 0
        Me.ElimExtBorder2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ElimExtBorder2.Image = My.Resources.Resources.power_off
        Me.ElimExtBorder2.Location = New System.Drawing.Point(326, 8)
        Me.ElimExtBorder2.Name = "ElimExtBorder2"
        Me.ElimExtBorder2.Size = New System.Drawing.Size(18, 18)
        Me.ElimExtBorder2.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ElimExtBorder2, "Ocultar el borde del Marco del Monitor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ElimExtBorder2.UseVisualStyleBackColor = True
        '
        'Label606
        '
        Label606.Anchor = System.Windows.Forms.AnchorStyles.None
        Label606.AutoSize = True
        Label606.ForeColor = System.Drawing.Color.White
        Me.Label606.Location = New System.Drawing.Point(595, 10)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(171, 13)
        Me.Label606.TabIndex = 1688
        Me.Label606.Text = "Maximize / Normal Main Controller"
        '
        'ChngeBorderStyle2
        '
        ChngeBorderStyle2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngeBorderStyle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngeBorderStyle2.FlatAppearance.BorderSize = 0
        Me.ChngeBorderStyle2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChngeBorderStyle2.Image = My.Resources.Resources.add
        Me.ChngeBorderStyle2.Location = New System.Drawing.Point(779, 8)
        Me.ChngeBorderStyle2.Name = "ChngeBorderStyle2"
        Me.ChngeBorderStyle2.Size = New System.Drawing.Size(18, 18)
        Me.ChngeBorderStyle2.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.ChngeBorderStyle2, "Maximizar el Controlador Principal.")
        Me.ChngeBorderStyle2.UseVisualStyleBackColor = True
        '
        'ChngeBorderStyle1
        '
        ChngeBorderStyle1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngeBorderStyle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngeBorderStyle1.FlatAppearance.BorderSize = 0
        Me.ChngeBorderStyle1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChngeBorderStyle1.Image = My.Resources.Resources.minus
        Me.ChngeBorderStyle1.Location = New System.Drawing.Point(811, 8)
        Me.ChngeBorderStyle1.Name = "ChngeBorderStyle1"
        Me.ChngeBorderStyle1.Size = New System.Drawing.Size(18, 18)
        Me.ChngeBorderStyle1.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.ChngeBorderStyle1, "Normalizar el Controlador Principal.")
        Me.ChngeBorderStyle1.UseVisualStyleBackColor = True
        '
        'Label607
        '
        Label607.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label607.AutoSize = True
        Label607.ForeColor = System.Drawing.Color.White
        Me.Label607.Location = New System.Drawing.Point(353, 10)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(169, 13)
        Me.Label607.TabIndex = 1925
        Me.Label607.Text = "Normal / Minimize Main Controller"
        '
        'MaxzeExtScrn
        '
        MaxzeExtScrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxzeExtScrn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaxzeExtScrn.FlatAppearance.BorderSize = 0
        Me.MaxzeExtScrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaxzeExtScrn.Image = My.Resources.Resources.add
        Me.MaxzeExtScrn.Location = New System.Drawing.Point(535, 8)
        Me.MaxzeExtScrn.Name = "MaxzeExtScrn"
        Me.MaxzeExtScrn.Size = New System.Drawing.Size(18, 18)
        Me.MaxzeExtScrn.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.MaxzeExtScrn, "Normalizar el Controlador Principal.")
        Me.MaxzeExtScrn.UseVisualStyleBackColor = True
        '
        'MinmzeExtScrn
        '
        MinmzeExtScrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinmzeExtScrn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinmzeExtScrn.FlatAppearance.BorderSize = 0
        Me.MinmzeExtScrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinmzeExtScrn.Image = My.Resources.Resources.minus
        Me.MinmzeExtScrn.Location = New System.Drawing.Point(565, 8)
        Me.MinmzeExtScrn.Name = "MinmzeExtScrn"
        Me.MinmzeExtScrn.Size = New System.Drawing.Size(18, 18)
        Me.MinmzeExtScrn.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.MinmzeExtScrn, "Minimizar Controlador Principal.")
        Me.MinmzeExtScrn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel23.ColumnCount = 10
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.30144!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.82297!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.07177!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.947368!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.99522!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.990431!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.10526!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel23.Controls.Add(Me.Label692, 4, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label584, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label496, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.HideAllControls, 7, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label889, 6, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.ViewExtPlayerContr, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.AccessOutSideMon, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.CloseExternScreen, 5, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label831, 8, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.ViewAllControls, 9, 0)
        Me.TableLayoutPanel23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(4, 6)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(837, MOUSEEVENTF_MIDDLEDOWN)
        Me.TableLayoutPanel23.TabIndex = 0
        '
        'Label692
        '
        Label692.Anchor = System.Windows.Forms.AnchorStyles.None
        Label692.AutoSize = True
        Label692.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label692.ForeColor = System.Drawing.Color.White
        Me.Label692.Location = New System.Drawing.Point(367, 9)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(108, 13)
        Me.Label692.TabIndex = 1885
        Me.Label692.Text = "Close External Screen"
        '
        'Label584
        '
        Label584.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label584.AutoSize = True
        Label584.BackColor = System.Drawing.Color.Transparent
        Label584.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label584.ForeColor = System.Drawing.Color.Ivory
        Me.Label584.Location = New System.Drawing.Point(4, 9)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(139, 13)
        Me.Label584.TabIndex = 1704
        Me.Label584.Text = "Open External Screen Player"
        '
        'Label496
        '
        Label496.Anchor = System.Windows.Forms.AnchorStyles.None
        Label496.AutoSize = True
        Label496.BackColor = System.Drawing.Color.Transparent
        Label496.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label496.ForeColor = System.Drawing.Color.White
        Me.Label496.Location = New System.Drawing.Point(202, 9)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(107, 13)
        Me.Label496.TabIndex = 1703
        Me.Label496.Text = "Open External Screen"
        '
        'HideAllControls
        '
        HideAllControls.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideAllControls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideAllControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideAllControls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideAllControls.Image = My.Resources.Resources.desktop_empty
        Me.HideAllControls.Location = New System.Drawing.Point(638, 4)
        Me.HideAllControls.Name = "HideAllControls"
        Me.HideAllControls.Size = New System.Drawing.Size(18, 23)
        Me.HideAllControls.TabIndex = 1886
        Me.ToolTip2.SetToolTip(Me.HideAllControls, "Ocultar las Pestañas de los Controles del Controlador Principal.")
        Me.HideAllControls.UseVisualStyleBackColor = True
        '
        'Label889
        '
        Label889.Anchor = System.Windows.Forms.AnchorStyles.None
        Label889.AutoSize = True
        Label889.ForeColor = System.Drawing.Color.White
        Me.Label889.Location = New System.Drawing.Point(531, 9)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(89, 13)
        Me.Label889.TabIndex = 1887
        Me.Label889.Text = "Hide Top Controls"
        '
        'ViewExtPlayerContr
        '
        ViewExtPlayerContr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewExtPlayerContr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewExtPlayerContr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewExtPlayerContr.Image = My.Resources.Resources.group
        Me.ViewExtPlayerContr.Location = New System.Drawing.Point(160, 8)
        Me.ViewExtPlayerContr.Name = "ViewExtPlayerContr"
        Me.ViewExtPlayerContr.Size = New System.Drawing.Size(15, 16)
        Me.ViewExtPlayerContr.TabIndex = 1888
        Me.ToolTip2.SetToolTip(Me.ViewExtPlayerContr, "Ver el Reproductor de la Pantalla Externa.")
        Me.ViewExtPlayerContr.UseVisualStyleBackColor = True
        '
        'AccessOutSideMon
        '
        AccessOutSideMon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AccessOutSideMon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessOutSideMon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccessOutSideMon.Image = My.Resources.Resources.projection_screen_present
        Me.AccessOutSideMon.Location = New System.Drawing.Point(338, 9)
        Me.AccessOutSideMon.Name = "AccessOutSideMon"
        Me.AccessOutSideMon.Size = New System.Drawing.Size(13, 13)
        Me.AccessOutSideMon.TabIndex = 1889
        Me.ToolTip2.SetToolTip(Me.AccessOutSideMon, "Accesar el Monitor Externo.")
        Me.AccessOutSideMon.UseVisualStyleBackColor = True
        '
        'CloseExternScreen
        '
        CloseExternScreen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseExternScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseExternScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseExternScreen.Image = My.Resources.Resources.power_off
        Me.CloseExternScreen.Location = New System.Drawing.Point(489, 4)
        Me.CloseExternScreen.Name = "CloseExternScreen"
        Me.CloseExternScreen.Size = New System.Drawing.Size(23, 23)
        Me.CloseExternScreen.TabIndex = 1890
        Me.ToolTip2.SetToolTip(Me.CloseExternScreen, "Close the External Monitor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Monitor Externo.")
        Me.CloseExternScreen.UseVisualStyleBackColor = True
        '
        'Label831
        '
        Label831.Anchor = System.Windows.Forms.AnchorStyles.None
        Label831.AutoSize = True
        Label831.ForeColor = System.Drawing.Color.White
        Me.Label831.Location = New System.Drawing.Point(686, 9)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(90, 13)
        Me.Label831.TabIndex = 1891
        Me.Label831.Text = "View Top Controls"
        '
        'ViewAllControls
        '
        ViewAllControls.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewAllControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewAllControls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAllControls.Image = My.Resources.Resources.eye
        Me.ViewAllControls.Location = New System.Drawing.Point(813, 8)
        Me.ViewAllControls.Name = "ViewAllControls"
        Me.ViewAllControls.Size = New System.Drawing.Size(13, 16)
        Me.ViewAllControls.TabIndex = 1892
        Me.ToolTip2.SetToolTip(Me.ViewAllControls, "Ver Las Pestañas de los Controles de Arriba.")
        Me.ViewAllControls.UseVisualStyleBackColor = True
        '
        'TabPage47
        '
        Me.TabPage47.BackColor = System.Drawing.Color.Black
        Me.TabPage47.Controls.Add(Me.TableLayoutPanel50)
        Me.TabPage47.Controls.Add(Me.TableLayoutPanel49)
        Me.TabPage47.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage47.Location = New System.Drawing.Point(4, 22)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(845, 85)
        Me.TabPage47.TabIndex = 6
        Me.TabPage47.Text = "Collages Configurations I"
        Me.ToolTip1.SetToolTip(Me.TabPage47, "Configuraciones de Colages Externos.")
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel50.ColumnCount = 14
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.66029!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.066986!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.186603!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.37799!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.07177!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.50718!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.229665!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.631579!))
        Me.TableLayoutPanel50.Controls.Add(Me.Label695, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.AccessExtCollageI, 1, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.CloseExtCollageI, 2, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label709, 4, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.ViewCollageBorder1, 5, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.HideCollageBorder1, 6, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label710, 11, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.collageTranspncy1, 12, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.collageTranscyOff1, 13, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label712, 8, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.MaximizeCollageI, 9, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.MinimizeCollageI, 10, 0)
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(4, 5)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 1
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel50.TabIndex = 4
        '
        'Label695
        '
        Label695.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label695.AutoSize = True
        Label695.ForeColor = System.Drawing.Color.White
        Me.Label695.Location = New System.Drawing.Point(4, 10)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(50, 13)
        Me.Label695.TabIndex = 1688
        Me.Label695.Text = "Collage II"
        '
        'AccessExtCollageI
        '
        AccessExtCollageI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AccessExtCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessExtCollageI.FlatAppearance.BorderSize = 0
        Me.AccessExtCollageI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccessExtCollageI.Image = My.Resources.Resources.projection_screen
        Me.AccessExtCollageI.Location = New System.Drawing.Point(164, 8)
        Me.AccessExtCollageI.Name = "AccessExtCollageI"
        Me.AccessExtCollageI.Size = New System.Drawing.Size(18, 18)
        Me.AccessExtCollageI.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.AccessExtCollageI, "Accesar Colage.")
        Me.AccessExtCollageI.UseVisualStyleBackColor = True
        '
        'CloseExtCollageI
        '
        CloseExtCollageI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseExtCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseExtCollageI.FlatAppearance.BorderSize = 0
        Me.CloseExtCollageI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseExtCollageI.Image = My.Resources.Resources.power_off
        Me.CloseExtCollageI.Location = New System.Drawing.Point(199, 8)
        Me.CloseExtCollageI.Name = "CloseExtCollageI"
        Me.CloseExtCollageI.Size = New System.Drawing.Size(18, 18)
        Me.CloseExtCollageI.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseExtCollageI, "Cerrar Colage.")
        Me.CloseExtCollageI.UseVisualStyleBackColor = True
        '
        'Label709
        '
        Label709.Anchor = System.Windows.Forms.AnchorStyles.None
        Label709.AutoSize = True
        Label709.ForeColor = System.Drawing.Color.White
        Me.Label709.Location = New System.Drawing.Point(272, 10)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(84, 13)
        Me.Label709.TabIndex = 0
        Me.Label709.Text = "Collage II Border"
        '
        'ViewCollageBorder1
        '
        ViewCollageBorder1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCollageBorder1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewCollageBorder1.FlatAppearance.BorderSize = 0
        Me.ViewCollageBorder1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCollageBorder1.Image = My.Resources.Resources.power_on
        Me.ViewCollageBorder1.Location = New System.Drawing.Point(400, 8)
        Me.ViewCollageBorder1.Name = "ViewCollageBorder1"
        Me.ViewCollageBorder1.Size = New System.Drawing.Size(18, 18)
        Me.ViewCollageBorder1.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ViewCollageBorder1, "Ver el borde del Cuadro Externo del Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewCollageBorder1.UseVisualStyleBackColor = True
        '
        'HideCollageBorder1
        '
        HideCollageBorder1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideCollageBorder1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideCollageBorder1.FlatAppearance.BorderSize = 0
        Me.HideCollageBorder1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideCollageBorder1.Image = My.Resources.Resources.power_off
        Me.HideCollageBorder1.Location = New System.Drawing.Point(427, 8)
        Me.HideCollageBorder1.Name = "HideCollageBorder1"
        Me.HideCollageBorder1.Size = New System.Drawing.Size(18, 18)
        Me.HideCollageBorder1.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.HideCollageBorder1, "Ocultar el borde del Cuadro Externo del Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideCollageBorder1.UseVisualStyleBackColor = True
        '
        'Label710
        '
        Label710.Anchor = System.Windows.Forms.AnchorStyles.None
        Label710.AutoSize = True
        Label710.ForeColor = System.Drawing.Color.White
        Me.Label710.Location = New System.Drawing.Point(672, 10)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(70, 13)
        Me.Label710.TabIndex = 1688
        Me.Label710.Text = "Transparency"
        '
        'collageTranspncy1
        '
        collageTranspncy1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranspncy1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranspncy1.FlatAppearance.BorderSize = 0
        Me.collageTranspncy1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranspncy1.Image = My.Resources.Resources.power_on
        Me.collageTranspncy1.Location = New System.Drawing.Point(781, 8)
        Me.collageTranspncy1.Name = "collageTranspncy1"
        Me.collageTranspncy1.Size = New System.Drawing.Size(18, 18)
        Me.collageTranspncy1.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.collageTranspncy1, "Activar Transparencia en Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.collageTranspncy1.UseVisualStyleBackColor = True
        '
        'collageTranscyOff1
        '
        collageTranscyOff1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranscyOff1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranscyOff1.FlatAppearance.BorderSize = 0
        Me.collageTranscyOff1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranscyOff1.Image = My.Resources.Resources.power_off
        Me.collageTranscyOff1.Location = New System.Drawing.Point(811, 8)
        Me.collageTranscyOff1.Name = "collageTranscyOff1"
        Me.collageTranscyOff1.Size = New System.Drawing.Size(18, 18)
        Me.collageTranscyOff1.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.collageTranscyOff1, "Desactivar Transparencia en Colage.")
        Me.collageTranscyOff1.UseVisualStyleBackColor = True
        '
        'Label712
        '
        Label712.Anchor = System.Windows.Forms.AnchorStyles.None
        Label712.AutoSize = True
        Label712.ForeColor = System.Drawing.Color.White
        Me.Label712.Location = New System.Drawing.Point(469, 10)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(103, 13)
        Me.Label712.TabIndex = 1925
        Me.Label712.Text = "Maximize / Minimize"
        '
        'MaximizeCollageI
        '
        MaximizeCollageI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaximizeCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaximizeCollageI.FlatAppearance.BorderSize = 0
        Me.MaximizeCollageI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaximizeCollageI.Image = My.Resources.Resources.add
        Me.MaximizeCollageI.Location = New System.Drawing.Point(589, 8)
        Me.MaximizeCollageI.Name = "MaximizeCollageI"
        Me.MaximizeCollageI.Size = New System.Drawing.Size(18, 18)
        Me.MaximizeCollageI.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.MaximizeCollageI, "Maximizar el Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MaximizeCollageI.UseVisualStyleBackColor = True
        '
        'MinimizeCollageI
        '
        MinimizeCollageI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimizeCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeCollageI.FlatAppearance.BorderSize = 0
        Me.MinimizeCollageI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeCollageI.Image = My.Resources.Resources.minus
        Me.MinimizeCollageI.Location = New System.Drawing.Point(616, 8)
        Me.MinimizeCollageI.Name = "MinimizeCollageI"
        Me.MinimizeCollageI.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeCollageI.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.MinimizeCollageI, "Minimizar el Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MinimizeCollageI.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel49.ColumnCount = 14
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.66029!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.066986!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.186603!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.37799!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.07177!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.50718!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.229665!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.631579!))
        Me.TableLayoutPanel49.Controls.Add(Me.Label577, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.AccessExtCollageII, 1, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.CloseExtCollageII, 2, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label669, 4, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.ViewCollageBorder2, 5, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.HideCollageBorder2, 6, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label693, 11, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.collageTranspncy2, 12, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.collageTranscyOff2, 13, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label694, 8, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.MaximizeCollageII, 9, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.MinimizeCollageII, 10, 0)
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(4, 44)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 1
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel49.TabIndex = 3
        '
        'Label577
        '
        Label577.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label577.AutoSize = True
        Label577.ForeColor = System.Drawing.Color.White
        Me.Label577.Location = New System.Drawing.Point(4, 10)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(86, 13)
        Me.Label577.TabIndex = 1688
        Me.Label577.Text = "Collage with Text"
        '
        'AccessExtCollageII
        '
        AccessExtCollageII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AccessExtCollageII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessExtCollageII.FlatAppearance.BorderSize = 0
        Me.AccessExtCollageII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccessExtCollageII.Image = My.Resources.Resources.projection_screen_present
        Me.AccessExtCollageII.Location = New System.Drawing.Point(164, 8)
        Me.AccessExtCollageII.Name = "AccessExtCollageII"
        Me.AccessExtCollageII.Size = New System.Drawing.Size(18, 18)
        Me.AccessExtCollageII.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.AccessExtCollageII, "Accesar Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AccessExtCollageII.UseVisualStyleBackColor = True
        '
        'CloseExtCollageII
        '
        CloseExtCollageII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseExtCollageII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseExtCollageII.FlatAppearance.BorderSize = 0
        Me.CloseExtCollageII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseExtCollageII.Image = My.Resources.Resources.power_off
        Me.CloseExtCollageII.Location = New System.Drawing.Point(199, 8)
        Me.CloseExtCollageII.Name = "CloseExtCollageII"
        Me.CloseExtCollageII.Size = New System.Drawing.Size(18, 18)
        Me.CloseExtCollageII.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseExtCollageII, "Cerrar Colage con Texto.")
        Me.CloseExtCollageII.UseVisualStyleBackColor = True
        '
        'Label669
        '
        Label669.Anchor = System.Windows.Forms.AnchorStyles.None
        Label669.AutoSize = True
        Label669.ForeColor = System.Drawing.Color.White
        Me.Label669.Location = New System.Drawing.Point(254, 10)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(120, 13)
        Me.Label669.TabIndex = 0
        Me.Label669.Text = "Collage with Text Border"
        '
        'ViewCollageBorder2
        '
        ViewCollageBorder2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCollageBorder2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewCollageBorder2.FlatAppearance.BorderSize = 0
        Me.ViewCollageBorder2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCollageBorder2.Image = My.Resources.Resources.power_on
        Me.ViewCollageBorder2.Location = New System.Drawing.Point(400, 8)
        Me.ViewCollageBorder2.Name = "ViewCollageBorder2"
        Me.ViewCollageBorder2.Size = New System.Drawing.Size(18, 18)
        Me.ViewCollageBorder2.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ViewCollageBorder2, "Ver el borde del Cuadro Externo del Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewCollageBorder2.UseVisualStyleBackColor = True
        '
        'HideCollageBorder2
        '
        HideCollageBorder2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideCollageBorder2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideCollageBorder2.FlatAppearance.BorderSize = 0
        Me.HideCollageBorder2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideCollageBorder2.Image = My.Resources.Resources.power_off
        Me.HideCollageBorder2.Location = New System.Drawing.Point(427, 8)
        Me.HideCollageBorder2.Name = "HideCollageBorder2"
        Me.HideCollageBorder2.Size = New System.Drawing.Size(18, 18)
        Me.HideCollageBorder2.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.HideCollageBorder2, "Ocultar el borde del Cuadro Externo del Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideCollageBorder2.UseVisualStyleBackColor = True
        '
        'Label693
        '
        Label693.Anchor = System.Windows.Forms.AnchorStyles.None
        Label693.AutoSize = True
        Label693.ForeColor = System.Drawing.Color.White
        Me.Label693.Location = New System.Drawing.Point(672, 10)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(70, 13)
        Me.Label693.TabIndex = 1688
        Me.Label693.Text = "Transparency"
        '
        'collageTranspncy2
        '
        collageTranspncy2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranspncy2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranspncy2.FlatAppearance.BorderSize = 0
        Me.collageTranspncy2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranspncy2.Image = My.Resources.Resources.power_on
        Me.collageTranspncy2.Location = New System.Drawing.Point(781, 8)
        Me.collageTranspncy2.Name = "collageTranspncy2"
        Me.collageTranspncy2.Size = New System.Drawing.Size(18, 18)
        Me.collageTranspncy2.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.collageTranspncy2, "Activar Transparencia en el Colage con Texto.")
        Me.collageTranspncy2.UseVisualStyleBackColor = True
        '
        'collageTranscyOff2
        '
        collageTranscyOff2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranscyOff2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranscyOff2.FlatAppearance.BorderSize = 0
        Me.collageTranscyOff2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranscyOff2.Image = My.Resources.Resources.power_off
        Me.collageTranscyOff2.Location = New System.Drawing.Point(811, 8)
        Me.collageTranscyOff2.Name = "collageTranscyOff2"
        Me.collageTranscyOff2.Size = New System.Drawing.Size(18, 18)
        Me.collageTranscyOff2.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.collageTranscyOff2, "Desactivar Transparencia en el Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.collageTranscyOff2.UseVisualStyleBackColor = True
        '
        'Label694
        '
        Label694.Anchor = System.Windows.Forms.AnchorStyles.None
        Label694.AutoSize = True
        Label694.ForeColor = System.Drawing.Color.White
        Me.Label694.Location = New System.Drawing.Point(469, 10)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(103, 13)
        Me.Label694.TabIndex = 1925
        Me.Label694.Text = "Maximize / Minimize"
        '
        'MaximizeCollageII
        '
        MaximizeCollageII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaximizeCollageII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaximizeCollageII.FlatAppearance.BorderSize = 0
        Me.MaximizeCollageII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaximizeCollageII.Image = My.Resources.Resources.add
        Me.MaximizeCollageII.Location = New System.Drawing.Point(589, 8)
        Me.MaximizeCollageII.Name = "MaximizeCollageII"
        Me.MaximizeCollageII.Size = New System.Drawing.Size(18, 18)
        Me.MaximizeCollageII.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.MaximizeCollageII, "Maximizar el Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MaximizeCollageII.UseVisualStyleBackColor = True
        '
        'MinimizeCollageII
        '
        MinimizeCollageII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimizeCollageII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeCollageII.FlatAppearance.BorderSize = 0
        Me.MinimizeCollageII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeCollageII.Image = My.Resources.Resources.minus
        Me.MinimizeCollageII.Location = New System.Drawing.Point(616, 8)
        Me.MinimizeCollageII.Name = "MinimizeCollageII"
        Me.MinimizeCollageII.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeCollageII.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.MinimizeCollageII, "Minimizar el Colage con Texto.")
        Me.MinimizeCollageII.UseVisualStyleBackColor = True
        '
        'TabPage59
        '
        Me.TabPage59.BackColor = System.Drawing.Color.Black
        Me.TabPage59.Controls.Add(Me.TableLayoutPanel38)
        Me.TabPage59.Controls.Add(Me.TableLayoutPanel17)
        Me.TabPage59.Location = New System.Drawing.Point(4, 22)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage59.Size = New System.Drawing.Size(845, 85)
        Me.TabPage59.TabIndex = 9
        Me.TabPage59.Text = "Collages Configurations II"
        Me.ToolTip1.SetToolTip(Me.TabPage59, "Configuraciones de Colages Externos II.")
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel38.ColumnCount = 14
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.05263!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.30144!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.07177!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.50718!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.229665!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.631579!))
        Me.TableLayoutPanel38.Controls.Add(Me.Label1122, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.AccessWebCollage, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.CloseWebCollage, 2, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label1123, 4, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.ViewCollageBorder4, 5, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.HideCollageBorder4, 6, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label1124, 11, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.collageTranspncy4, 12, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.collageTranscyOff4, 13, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label1125, 8, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.MaximizeCollageIV, 9, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.MinimizeCollageIV, 10, 0)
        Me.TableLayoutPanel38.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(4, 44)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel38.TabIndex = 6
        '
        'Label1122
        '
        Label1122.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label1122.AutoSize = True
        Label1122.ForeColor = System.Drawing.Color.White
        Me.Label1122.Location = New System.Drawing.Point(4, 10)
        Me.Label1122.Name = "Label1122"
        Me.Label1122.Size = New System.Drawing.Size(89, 13)
        Me.Label1122.TabIndex = 1688
        Me.Label1122.Text = "Collage with Web"
        '
        'AccessWebCollage
        '
        AccessWebCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AccessWebCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessWebCollage.FlatAppearance.BorderSize = 0
        Me.AccessWebCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccessWebCollage.Image = My.Resources.Resources.projection_screen_present
        Me.AccessWebCollage.Location = New System.Drawing.Point(182, 8)
        Me.AccessWebCollage.Name = "AccessWebCollage"
        Me.AccessWebCollage.Size = New System.Drawing.Size(18, 18)
        Me.AccessWebCollage.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.AccessWebCollage, "Accesar el Colage con Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AccessWebCollage.UseVisualStyleBackColor = True
        '
        'CloseWebCollage
        '
        CloseWebCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseWebCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWebCollage.FlatAppearance.BorderSize = 0
        Me.CloseWebCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseWebCollage.Image = My.Resources.Resources.power_off
        Me.CloseWebCollage.Location = New System.Drawing.Point(211, 8)
        Me.CloseWebCollage.Name = "CloseWebCollage"
        Me.CloseWebCollage.Size = New System.Drawing.Size(18, 18)
        Me.CloseWebCollage.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseWebCollage, "Cerrar Colage con Navegador.")
        Me.CloseWebCollage.UseVisualStyleBackColor = True
        '
        'Label1123
        '
        Label1123.Anchor = System.Windows.Forms.AnchorStyles.None
        Label1123.AutoSize = True
        Label1123.ForeColor = System.Drawing.Color.White
        Me.Label1123.Location = New System.Drawing.Point(257, 10)
        Me.Label1123.Name = "Label1123"
        Me.Label1123.Size = New System.Drawing.Size(123, 13)
        Me.Label1123.TabIndex = 0
        Me.Label1123.Text = "Collage with Web Border"
        '
        'ViewCollageBorder4
        '
        ViewCollageBorder4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCollageBorder4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewCollageBorder4.FlatAppearance.BorderSize = 0
        Me.ViewCollageBorder4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCollageBorder4.Image = My.Resources.Resources.power_on
        Me.ViewCollageBorder4.Location = New System.Drawing.Point(400, 8)
        Me.ViewCollageBorder4.Name = "ViewCollageBorder4"
        Me.ViewCollageBorder4.Size = New System.Drawing.Size(18, 18)
        Me.ViewCollageBorder4.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ViewCollageBorder4, "Ver el borde del Cuadro Externo del Colage con Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewCollageBorder4.UseVisualStyleBackColor = True
        '
        'HideCollageBorder4
        '
        HideCollageBorder4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideCollageBorder4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideCollageBorder4.FlatAppearance.BorderSize = 0
        Me.HideCollageBorder4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideCollageBorder4.Image = My.Resources.Resources.power_off
        Me.HideCollageBorder4.Location = New System.Drawing.Point(427, 8)
        Me.HideCollageBorder4.Name = "HideCollageBorder4"
        Me.HideCollageBorder4.Size = New System.Drawing.Size(18, 18)
        Me.HideCollageBorder4.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.HideCollageBorder4, "Ocultar el borde del Cuadro Externo del Colage con Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideCollageBorder4.UseVisualStyleBackColor = True
        '
        'Label1124
        '
        Label1124.Anchor = System.Windows.Forms.AnchorStyles.None
        Label1124.AutoSize = True
        Label1124.ForeColor = System.Drawing.Color.White
        Me.Label1124.Location = New System.Drawing.Point(672, 10)
        Me.Label1124.Name = "Label1124"
        Me.Label1124.Size = New System.Drawing.Size(70, 13)
        Me.Label1124.TabIndex = 1688
        Me.Label1124.Text = "Transparency"
        '
        'collageTranspncy4
        '
        collageTranspncy4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranspncy4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranspncy4.FlatAppearance.BorderSize = 0
        Me.collageTranspncy4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranspncy4.Image = My.Resources.Resources.power_on
        Me.collageTranspncy4.Location = New System.Drawing.Point(781, 8)
        Me.collageTranspncy4.Name = "collageTranspncy4"
        Me.collageTranspncy4.Size = New System.Drawing.Size(18, 18)
        Me.collageTranspncy4.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.collageTranspncy4, "Activar Transparencia en el Colage con Navegador.")
        Me.collageTranspncy4.UseVisualStyleBackColor = True
        '
        'collageTranscyOff4
        '
        collageTranscyOff4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranscyOff4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranscyOff4.FlatAppearance.BorderSize = 0
        Me.collageTranscyOff4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranscyOff4.Image = My.Resources.Resources.power_off
        Me.collageTranscyOff4.Location = New System.Drawing.Point(811, 8)
        Me.collageTranscyOff4.Name = "collageTranscyOff4"
        Me.collageTranscyOff4.Size = New System.Drawing.Size(18, 18)
        Me.collageTranscyOff4.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.collageTranscyOff4, "Desactivar Transparencia en el Colage con Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.collageTranscyOff4.UseVisualStyleBackColor = True
        '
        'Label1125
        '
        Label1125.Anchor = System.Windows.Forms.AnchorStyles.None
        Label1125.AutoSize = True
        Label1125.ForeColor = System.Drawing.Color.White
        Me.Label1125.Location = New System.Drawing.Point(469, 10)
        Me.Label1125.Name = "Label1125"
        Me.Label1125.Size = New System.Drawing.Size(103, 13)
        Me.Label1125.TabIndex = 1925
        Me.Label1125.Text = "Maximize / Minimize"
        '
        'MaximizeCollageIV
        '
        MaximizeCollageIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaximizeCollageIV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaximizeCollageIV.FlatAppearance.BorderSize = 0
        Me.MaximizeCollageIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaximizeCollageIV.Image = My.Resources.Resources.add
        Me.MaximizeCollageIV.Location = New System.Drawing.Point(589, 8)
        Me.MaximizeCollageIV.Name = "MaximizeCollageIV"
        Me.MaximizeCollageIV.Size = New System.Drawing.Size(18, 18)
        Me.MaximizeCollageIV.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.MaximizeCollageIV, "Maximizar el Colage con Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MaximizeCollageIV.UseVisualStyleBackColor = True
        '
        'MinimizeCollageIV
        '
        MinimizeCollageIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimizeCollageIV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeCollageIV.FlatAppearance.BorderSize = 0
        Me.MinimizeCollageIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeCollageIV.Image = My.Resources.Resources.minus
        Me.MinimizeCollageIV.Location = New System.Drawing.Point(616, 8)
        Me.MinimizeCollageIV.Name = "MinimizeCollageIV"
        Me.MinimizeCollageIV.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeCollageIV.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.MinimizeCollageIV, "Minimizar el Colage con Navegador.")
    End Sub
End Class
