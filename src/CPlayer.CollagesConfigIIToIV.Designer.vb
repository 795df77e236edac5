Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        '
        'MinimizeCollageIV
        '
        Me.MinimizeCollageIV.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 14
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.26707!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9666852!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.79845!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.383398!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.141727!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9666852!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.22529!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.141727!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67532!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.262563!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.658384!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label1118, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.AccessVidCollage, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CloseVidCollage, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label1119, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ViewCollageBorder3, 5, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.HideCollageBorder3, 6, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label1120, 11, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.collageTranspncy3, 12, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.collageTranscyOff3, 13, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label1121, 8, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.MaximizeCollageIII, 9, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.MinimizeCollageIII, 10, 0)
        Me.TableLayoutPanel17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(4, 5)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel17.TabIndex = 5
        '
        'Label1118
        '
        Me.Label1118.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1118.AutoSize = True
        Me.Label1118.ForeColor = System.Drawing.Color.White
        Me.Label1118.Location = New System.Drawing.Point(4, 10)
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Size = New System.Drawing.Size(94, 13)
        Me.Label1118.TabIndex = 1688
        Me.Label1118.Text = "Collage with Video"
        '
        'AccessVidCollage
        '
        Me.AccessVidCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AccessVidCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccessVidCollage.FlatAppearance.BorderSize = 0
        Me.AccessVidCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccessVidCollage.Image = My.Resources.Resources.projection_screen
        Me.AccessVidCollage.Location = New System.Drawing.Point(181, 8)
        Me.AccessVidCollage.Name = "AccessVidCollage"
        Me.AccessVidCollage.Size = New System.Drawing.Size(18, 18)
        Me.AccessVidCollage.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.AccessVidCollage, "Accesar el Colage con Video.")
        Me.AccessVidCollage.UseVisualStyleBackColor = True
        '
        'CloseVidCollage
        '
        Me.CloseVidCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseVidCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseVidCollage.FlatAppearance.BorderSize = 0
        Me.CloseVidCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseVidCollage.Image = My.Resources.Resources.power_off
        Me.CloseVidCollage.Location = New System.Drawing.Point(210, 8)
        Me.CloseVidCollage.Name = "CloseVidCollage"
        Me.CloseVidCollage.Size = New System.Drawing.Size(18, 18)
        Me.CloseVidCollage.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseVidCollage, "Cerrar Colage con Video.")
        Me.CloseVidCollage.UseVisualStyleBackColor = True
        '
        'Label1119
        '
        Me.Label1119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1119.AutoSize = True
        Me.Label1119.ForeColor = System.Drawing.Color.White
        Me.Label1119.Location = New System.Drawing.Point(255, 10)
        Me.Label1119.Name = "Label1119"
        Me.Label1119.Size = New System.Drawing.Size(128, 13)
        Me.Label1119.TabIndex = 0
        Me.Label1119.Text = "Collage with Video Border"
        '
        'ViewCollageBorder3
        '
        Me.ViewCollageBorder3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCollageBorder3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewCollageBorder3.FlatAppearance.BorderSize = 0
        Me.ViewCollageBorder3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCollageBorder3.Image = My.Resources.Resources.power_on
        Me.ViewCollageBorder3.Location = New System.Drawing.Point(401, 8)
        Me.ViewCollageBorder3.Name = "ViewCollageBorder3"
        Me.ViewCollageBorder3.Size = New System.Drawing.Size(18, 18)
        Me.ViewCollageBorder3.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.ViewCollageBorder3, "Ver el borde del Cuadro Externo del Colage con Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewCollageBorder3.UseVisualStyleBackColor = True
        '
        'HideCollageBorder3
        '
        Me.HideCollageBorder3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideCollageBorder3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideCollageBorder3.FlatAppearance.BorderSize = 0
        Me.HideCollageBorder3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideCollageBorder3.Image = My.Resources.Resources.power_off
        Me.HideCollageBorder3.Location = New System.Drawing.Point(428, 8)
        Me.HideCollageBorder3.Name = "HideCollageBorder3"
        Me.HideCollageBorder3.Size = New System.Drawing.Size(18, 18)
        Me.HideCollageBorder3.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.HideCollageBorder3, "Ocultar el borde del Cuadro Externo del Colage con Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideCollageBorder3.UseVisualStyleBackColor = True
        '
        'Label1120
        '
        Me.Label1120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1120.AutoSize = True
        Me.Label1120.ForeColor = System.Drawing.Color.White
        Me.Label1120.Location = New System.Drawing.Point(673, 10)
        Me.Label1120.Name = "Label1120"
        Me.Label1120.Size = New System.Drawing.Size(70, 13)
        Me.Label1120.TabIndex = 1688
        Me.Label1120.Text = "Transparency"
        '
        'collageTranspncy3
        '
        Me.collageTranspncy3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranspncy3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranspncy3.FlatAppearance.BorderSize = 0
        Me.collageTranspncy3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranspncy3.Image = My.Resources.Resources.power_on
        Me.collageTranspncy3.Location = New System.Drawing.Point(782, 8)
        Me.collageTranspncy3.Name = "collageTranspncy3"
        Me.collageTranspncy3.Size = New System.Drawing.Size(18, 18)
        Me.collageTranspncy3.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.collageTranspncy3, "Activar Transparencia. en el Colage con Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.collageTranspncy3.UseVisualStyleBackColor = True
        '
        'collageTranscyOff3
        '
        Me.collageTranscyOff3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.collageTranscyOff3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.collageTranscyOff3.FlatAppearance.BorderSize = 0
        Me.collageTranscyOff3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.collageTranscyOff3.Image = My.Resources.Resources.power_off
        Me.collageTranscyOff3.Location = New System.Drawing.Point(811, 8)
        Me.collageTranscyOff3.Name = "collageTranscyOff3"
        Me.collageTranscyOff3.Size = New System.Drawing.Size(18, 18)
        Me.collageTranscyOff3.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.collageTranscyOff3, "Desactivar Transparencia en el Colage con Video.")
        Me.collageTranscyOff3.UseVisualStyleBackColor = True
        '
        'Label1121
        '
        Me.Label1121.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1121.AutoSize = True
        Me.Label1121.ForeColor = System.Drawing.Color.White
        Me.Label1121.Location = New System.Drawing.Point(470, 10)
        Me.Label1121.Name = "Label1121"
        Me.Label1121.Size = New System.Drawing.Size(103, 13)
        Me.Label1121.TabIndex = 1925
        Me.Label1121.Text = "Maximize / Minimize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'MaximizeCollageIII
        '
        Me.MaximizeCollageIII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaximizeCollageIII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaximizeCollageIII.FlatAppearance.BorderSize = 0
        Me.MaximizeCollageIII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaximizeCollageIII.Image = My.Resources.Resources.add
        Me.MaximizeCollageIII.Location = New System.Drawing.Point(590, 8)
        Me.MaximizeCollageIII.Name = "MaximizeCollageIII"
        Me.MaximizeCollageIII.Size = New System.Drawing.Size(18, 18)
        Me.MaximizeCollageIII.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.MaximizeCollageIII, "Maximizar el Colage con Video.")
        Me.MaximizeCollageIII.UseVisualStyleBackColor = True
        '
        'MinimizeCollageIII
        '
        Me.MinimizeCollageIII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimizeCollageIII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeCollageIII.FlatAppearance.BorderSize = 0
        Me.MinimizeCollageIII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeCollageIII.Image = My.Resources.Resources.minus
        Me.MinimizeCollageIII.Location = New System.Drawing.Point(617, 8)
        Me.MinimizeCollageIII.Name = "MinimizeCollageIII"
        Me.MinimizeCollageIII.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeCollageIII.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.MinimizeCollageIII, "Minimizar el Colage con Video.")
        Me.MinimizeCollageIII.UseVisualStyleBackColor = True
        '
        'TabPage60
        '
        Me.TabPage60.BackColor = System.Drawing.Color.Black
        Me.TabPage60.Controls.Add(Me.TableLayoutPanel8)
        Me.TabPage60.Controls.Add(Me.TableLayoutPanel40)
        Me.TabPage60.Location = New System.Drawing.Point(4, 22)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Size = New System.Drawing.Size(845, 85)
        Me.TabPage60.TabIndex = 10
        Me.TabPage60.Text = "Collages Configurations III"
        Me.ToolTip1.SetToolTip(Me.TabPage60, "Configuraciones de Colages Externos III.")
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 14
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.05263!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.30144!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.349282!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9569378!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.07177!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.468899!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.110048!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.50718!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.229665!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.631579!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label1157, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.SelectionsCollage, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.SelectionsCollageOff, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1158, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.CollageSenderOn, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.CollageSenderOff, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1159, 11, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.CollagSndBrdOn, 12, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.CollageSndCloser, 13, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1160, 8, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.SelectionsColNorm, 9, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.SelectionsColMin, 10, 0)
        Me.TableLayoutPanel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(4, 44)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel8.TabIndex = 8
        '
        'Label1157
        '
        Me.Label1157.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1157.AutoSize = True
        Me.Label1157.ForeColor = System.Drawing.Color.White
        Me.Label1157.Location = New System.Drawing.Point(4, 10)
        Me.Label1157.Name = "Label1157"
        Me.Label1157.Size = New System.Drawing.Size(92, 13)
        Me.Label1157.TabIndex = 1688
        Me.Label1157.Text = "Selections Collage"
        '
        'SelectionsCollage
        '
        Me.SelectionsCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionsCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectionsCollage.FlatAppearance.BorderSize = 0
        Me.SelectionsCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsCollage.Image = My.Resources.Resources.projection_screen_present
        Me.SelectionsCollage.Location = New System.Drawing.Point(182, 8)
        Me.SelectionsCollage.Name = "SelectionsCollage"
        Me.SelectionsCollage.Size = New System.Drawing.Size(18, 18)
        Me.SelectionsCollage.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.SelectionsCollage, "Accesar el Colage de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SelectionsCollage.UseVisualStyleBackColor = True
        '
        'SelectionsCollageOff
        '
        Me.SelectionsCollageOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionsCollageOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectionsCollageOff.FlatAppearance.BorderSize = 0
        Me.SelectionsCollageOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsCollageOff.Image = My.Resources.Resources.projection_screen
        Me.SelectionsCollageOff.Location = New System.Drawing.Point(211, 8)
        Me.SelectionsCollageOff.Name = "SelectionsCollageOff"
        Me.SelectionsCollageOff.Size = New System.Drawing.Size(18, 18)
        Me.SelectionsCollageOff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.SelectionsCollageOff, "Cerrar el Colage de Selecciones.")
        Me.SelectionsCollageOff.UseVisualStyleBackColor = True
        '
        'Label1158
        '
        Me.Label1158.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1158.AutoSize = True
        Me.Label1158.ForeColor = System.Drawing.Color.White
        Me.Label1158.Location = New System.Drawing.Point(274, 10)
        Me.Label1158.Name = "Label1158"
        Me.Label1158.Size = New System.Drawing.Size(90, 13)
        Me.Label1158.TabIndex = 0
        Me.Label1158.Text = "Selections Sender"
        '
        'CollageSenderOn
        '
        Me.CollageSenderOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageSenderOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderOn.FlatAppearance.BorderSize = 0
        Me.CollageSenderOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageSenderOn.Image = My.Resources.Resources.power_on
        Me.CollageSenderOn.Location = New System.Drawing.Point(400, 8)
        Me.CollageSenderOn.Name = "CollageSenderOn"
        Me.CollageSenderOn.Size = New System.Drawing.Size(18, 18)
        Me.CollageSenderOn.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CollageSenderOn, "Load the Selections Sender." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Enviador de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageSenderOn.UseVisualStyleBackColor = True
        '
        'CollageSenderOff
        '
        Me.CollageSenderOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageSenderOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderOff.FlatAppearance.BorderSize = 0
        Me.CollageSenderOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageSenderOff.Image = My.Resources.Resources.power_off
        Me.CollageSenderOff.Location = New System.Drawing.Point(427, 8)
        Me.CollageSenderOff.Name = "CollageSenderOff"
        Me.CollageSenderOff.Size = New System.Drawing.Size(18, 18)
        Me.CollageSenderOff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CollageSenderOff, "Close the Selections Sender." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Enviador de Selecciones.")
        Me.CollageSenderOff.UseVisualStyleBackColor = True
        '
        'Label1159
        '
        Me.Label1159.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1159.AutoSize = True
        Me.Label1159.ForeColor = System.Drawing.Color.White
        Me.Label1159.Location = New System.Drawing.Point(645, 10)
        Me.Label1159.Name = "Label1159"
        Me.Label1159.Size = New System.Drawing.Size(124, 13)
        Me.Label1159.TabIndex = 1688
        Me.Label1159.Text = "Selections Sender Border"
        '
        'CollagSndBrdOn
        '
        Me.CollagSndBrdOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollagSndBrdOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollagSndBrdOn.FlatAppearance.BorderSize = 0
        Me.CollagSndBrdOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagSndBrdOn.Image = My.Resources.Resources.power_on
        Me.CollagSndBrdOn.Location = New System.Drawing.Point(781, 8)
        Me.CollagSndBrdOn.Name = "CollagSndBrdOn"
        Me.CollagSndBrdOn.Size = New System.Drawing.Size(18, 18)
        Me.CollagSndBrdOn.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.CollagSndBrdOn, "Ver el borde del Cuadro Externo del Enviador de Selecciones.")
        Me.CollagSndBrdOn.UseVisualStyleBackColor = True
        '
        'CollageSndCloser
        '
        Me.CollageSndCloser.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageSndCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSndCloser.FlatAppearance.BorderSize = 0
        Me.CollageSndCloser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageSndCloser.Image = My.Resources.Resources.power_off
        Me.CollageSndCloser.Location = New System.Drawing.Point(811, 8)
        Me.CollageSndCloser.Name = "CollageSndCloser"
        Me.CollageSndCloser.Size = New System.Drawing.Size(18, 18)
        Me.CollageSndCloser.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.CollageSndCloser, "Ocultar el borde del Cuadro Externo del Enviador de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageSndCloser.UseVisualStyleBackColor = True
        '
        'Label1160
        '
        Me.Label1160.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1160.AutoSize = True
        Me.Label1160.ForeColor = System.Drawing.Color.White
        Me.Label1160.Location = New System.Drawing.Point(469, 10)
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Size = New System.Drawing.Size(103, 13)
        Me.Label1160.TabIndex = 1925
        Me.Label1160.Text = "Maximize / Minimize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'SelectionsColNorm
        '
        Me.SelectionsColNorm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionsColNorm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectionsColNorm.FlatAppearance.BorderSize = 0
        Me.SelectionsColNorm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsColNorm.Image = My.Resources.Resources.add
        Me.SelectionsColNorm.Location = New System.Drawing.Point(589, 8)
        Me.SelectionsColNorm.Name = "SelectionsColNorm"
        Me.SelectionsColNorm.Size = New System.Drawing.Size(18, 18)
        Me.SelectionsColNorm.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.SelectionsColNorm, "Maximizar el Colage de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SelectionsColNorm.UseVisualStyleBackColor = True
        '
        'SelectionsColMin
        '
        Me.SelectionsColMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectionsColMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectionsColMin.FlatAppearance.BorderSize = 0
        Me.SelectionsColMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionsColMin.Image = My.Resources.Resources.minus
        Me.SelectionsColMin.Location = New System.Drawing.Point(616, 8)
        Me.SelectionsColMin.Name = "SelectionsColMin"
        Me.SelectionsColMin.Size = New System.Drawing.Size(18, 18)
        Me.SelectionsColMin.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.SelectionsColMin, "Minimizar el Colage de Selecciones.")
        Me.SelectionsColMin.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel40.ColumnCount = 14
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.26707!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9666852!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.79845!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.383398!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.141727!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.9666852!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.22529!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.504233!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.141727!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67532!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.262563!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.658384!))
        Me.TableLayoutPanel40.Controls.Add(Me.Label1161, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollage, 1, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageOff, 2, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label1162, 4, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageBon, 5, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageBoff, 6, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label1163, 11, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageTon, 12, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageToff, 13, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label1164, 8, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageMax, 9, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PatternCollageMin, 10, 0)
        Me.TableLayoutPanel40.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(4, 5)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 1
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel40.TabIndex = 7
        '
        'Label1161
        '
        Me.Label1161.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1161.AutoSize = True
        Me.Label1161.ForeColor = System.Drawing.Color.White
        Me.Label1161.Location = New System.Drawing.Point(4, 10)
        Me.Label1161.Name = "Label1161"
        Me.Label1161.Size = New System.Drawing.Size(84, 13)
        Me.Label1161.TabIndex = 1688
        Me.Label1161.Text = "Patterns Collage"
        '
        'PatternCollage
        '
        Me.PatternCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollage.FlatAppearance.BorderSize = 0
        Me.PatternCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollage.Image = My.Resources.Resources.projection_screen_present
        Me.PatternCollage.Location = New System.Drawing.Point(181, 8)
        Me.PatternCollage.Name = "PatternCollage"
        Me.PatternCollage.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollage.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.PatternCollage, "Accesar el Colage de Patrones.")
        Me.PatternCollage.UseVisualStyleBackColor = True
        '
        'PatternCollageOff
        '
        Me.PatternCollageOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageOff.FlatAppearance.BorderSize = 0
        Me.PatternCollageOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageOff.Image = My.Resources.Resources.projection_screen
        Me.PatternCollageOff.Location = New System.Drawing.Point(210, 8)
        Me.PatternCollageOff.Name = "PatternCollageOff"
        Me.PatternCollageOff.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageOff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.PatternCollageOff, "Cerrar Colage de Patrones.")
        Me.PatternCollageOff.UseVisualStyleBackColor = True
        '
        'Label1162
        '
        Me.Label1162.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1162.AutoSize = True
        Me.Label1162.ForeColor = System.Drawing.Color.White
        Me.Label1162.Location = New System.Drawing.Point(260, 10)
        Me.Label1162.Name = "Label1162"
        Me.Label1162.Size = New System.Drawing.Size(118, 13)
        Me.Label1162.TabIndex = 0
        Me.Label1162.Text = "Patterns Collage Border"
        '
        'PatternCollageBon
        '
        Me.PatternCollageBon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageBon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageBon.FlatAppearance.BorderSize = 0
        Me.PatternCollageBon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageBon.Image = My.Resources.Resources.power_on
        Me.PatternCollageBon.Location = New System.Drawing.Point(401, 8)
        Me.PatternCollageBon.Name = "PatternCollageBon"
        Me.PatternCollageBon.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageBon.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.PatternCollageBon, "Ver el borde del Cuadro Externo del Colage de Patrones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PatternCollageBon.UseVisualStyleBackColor = True
        '
        'PatternCollageBoff
        '
        Me.PatternCollageBoff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageBoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageBoff.FlatAppearance.BorderSize = 0
        Me.PatternCollageBoff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageBoff.Image = My.Resources.Resources.power_off
        Me.PatternCollageBoff.Location = New System.Drawing.Point(428, 8)
        Me.PatternCollageBoff.Name = "PatternCollageBoff"
        Me.PatternCollageBoff.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageBoff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.PatternCollageBoff, "Ocultar el borde del  Cuadro Externo del Colage de Patrones.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PatternCollageBoff.UseVisualStyleBackColor = True
        '
        'Label1163
        '
        Me.Label1163.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1163.AutoSize = True
        Me.Label1163.ForeColor = System.Drawing.Color.White
        Me.Label1163.Location = New System.Drawing.Point(673, 10)
        Me.Label1163.Name = "Label1163"
        Me.Label1163.Size = New System.Drawing.Size(70, 13)
        Me.Label1163.TabIndex = 1688
        Me.Label1163.Text = "Transparency"
        '
        'PatternCollageTon
        '
        Me.PatternCollageTon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageTon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageTon.FlatAppearance.BorderSize = 0
        Me.PatternCollageTon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageTon.Image = My.Resources.Resources.power_on
        Me.PatternCollageTon.Location = New System.Drawing.Point(782, 8)
        Me.PatternCollageTon.Name = "PatternCollageTon"
        Me.PatternCollageTon.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageTon.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.PatternCollageTon, "Activar Transparencia en el Colage de Patrones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PatternCollageTon.UseVisualStyleBackColor = True
        '
        'PatternCollageToff
        '
        Me.PatternCollageToff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageToff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageToff.FlatAppearance.BorderSize = 0
        Me.PatternCollageToff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageToff.Image = My.Resources.Resources.power_off
        Me.PatternCollageToff.Location = New System.Drawing.Point(811, 8)
        Me.PatternCollageToff.Name = "PatternCollageToff"
        Me.PatternCollageToff.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageToff.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.PatternCollageToff, "Desactivar Transparencia en el Colage de Patrones.")
        Me.PatternCollageToff.UseVisualStyleBackColor = True
        '
        'Label1164
        '
        Me.Label1164.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1164.AutoSize = True
        Me.Label1164.ForeColor = System.Drawing.Color.White
        Me.Label1164.Location = New System.Drawing.Point(470, 10)
        Me.Label1164.Name = "Label1164"
        Me.Label1164.Size = New System.Drawing.Size(103, 13)
        Me.Label1164.TabIndex = 1925
        Me.Label1164.Text = "Maximize / Minimize"
        '
        'PatternCollageMax
        '
        Me.PatternCollageMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageMax.FlatAppearance.BorderSize = 0
        Me.PatternCollageMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageMax.Image = My.Resources.Resources.add
        Me.PatternCollageMax.Location = New System.Drawing.Point(590, 8)
        Me.PatternCollageMax.Name = "PatternCollageMax"
        Me.PatternCollageMax.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageMax.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.PatternCollageMax, "Maximizar el Colage de Patrones.")
        Me.PatternCollageMax.UseVisualStyleBackColor = True
        '
        'PatternCollageMin
        '
        Me.PatternCollageMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PatternCollageMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PatternCollageMin.FlatAppearance.BorderSize = 0
        Me.PatternCollageMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PatternCollageMin.Image = My.Resources.Resources.minus
        Me.PatternCollageMin.Location = New System.Drawing.Point(617, 8)
        Me.PatternCollageMin.Name = "PatternCollageMin"
        Me.PatternCollageMin.Size = New System.Drawing.Size(18, 18)
        Me.PatternCollageMin.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.PatternCollageMin, "Minimizar el Colage de Patrones.")
        Me.PatternCollageMin.UseVisualStyleBackColor = True
        '
        'TabPage64
        '
        Me.TabPage64.BackColor = System.Drawing.Color.Black
        Me.TabPage64.Controls.Add(Me.TableLayoutPanel53)
        Me.TabPage64.Controls.Add(Me.TableLayoutPanel54)
        Me.TabPage64.Location = New System.Drawing.Point(4, 22)
        Me.TabPage64.Name = "TabPage64"
        Me.TabPage64.Size = New System.Drawing.Size(845, 85)
        Me.TabPage64.TabIndex = 13
        Me.TabPage64.Text = "Collages Configurations  IV"
        Me.ToolTip2.SetToolTip(Me.TabPage64, "Configuraciones de Colages Externos IV.")
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel53.ColumnCount = 11
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5862!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.545454!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.545454!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.253919!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.9812!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.388714!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.075235!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.253919!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.74922!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.545454!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.075235!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.Label1232, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.YouCreateCollage, 1, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.CloseYouCreateCol, 2, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.Label1233, 4, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.YouCreateBordOn, 5, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.YouCreateBordOff, 6, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.Label1235, 8, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.YouCreateMax, 9, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.YouCreateMin, 10, 0)
        Me.TableLayoutPanel53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(4, 45)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 1
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel53.TabIndex = 10
        '
        'Label1232
        '
        Me.Label1232.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1232.AutoSize = True
        Me.Label1232.ForeColor = System.Drawing.Color.White
        Me.Label1232.Location = New System.Drawing.Point(4, 10)
        Me.Label1232.Name = "Label1232"
        Me.Label1232.Size = New System.Drawing.Size(94, 13)
        Me.Label1232.TabIndex = 1688
        Me.Label1232.Text = "You Create Collage"
        '
        'YouCreateCollage
        '
        Me.YouCreateCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YouCreateCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouCreateCollage.FlatAppearance.BorderSize = 0
        Me.YouCreateCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateCollage.Image = My.Resources.Resources.projection_screen_present
        Me.YouCreateCollage.Location = New System.Drawing.Point(238, 8)
        Me.YouCreateCollage.Name = "YouCreateCollage"
        Me.YouCreateCollage.Size = New System.Drawing.Size(18, 18)
        Me.YouCreateCollage.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.YouCreateCollage, "Accesar el Colage de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.YouCreateCollage.UseVisualStyleBackColor = True
        '
        'CloseYouCreateCol
        '
        Me.CloseYouCreateCol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseYouCreateCol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseYouCreateCol.FlatAppearance.BorderSize = 0
        Me.CloseYouCreateCol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseYouCreateCol.Image = My.Resources.Resources.projection_screen
        Me.CloseYouCreateCol.Location = New System.Drawing.Point(276, 8)
        Me.CloseYouCreateCol.Name = "CloseYouCreateCol"
        Me.CloseYouCreateCol.Size = New System.Drawing.Size(18, 18)
        Me.CloseYouCreateCol.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseYouCreateCol, "Cerrar el Colage de Selecciones.")
        Me.CloseYouCreateCol.UseVisualStyleBackColor = True
        '
        'Label1233
        '
        Me.Label1233.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1233.AutoSize = True
        Me.Label1233.ForeColor = System.Drawing.Color.White
        Me.Label1233.Location = New System.Drawing.Point(348, 10)
        Me.Label1233.Name = "Label1233"
        Me.Label1233.Size = New System.Drawing.Size(133, 13)
        Me.Label1233.TabIndex = 0
        Me.Label1233.Text = "You Create Collage Borders"
        '
        'YouCreateBordOn
        '
        Me.YouCreateBordOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YouCreateBordOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouCreateBordOn.FlatAppearance.BorderSize = 0
        Me.YouCreateBordOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateBordOn.Image = My.Resources.Resources.power_on
        Me.YouCreateBordOn.Location = New System.Drawing.Point(523, 8)
        Me.YouCreateBordOn.Name = "YouCreateBordOn"
        Me.YouCreateBordOn.Size = New System.Drawing.Size(18, 18)
        Me.YouCreateBordOn.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.YouCreateBordOn, "Ver los bordes del Cuadro Externo del Colage de Creación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.YouCreateBordOn.UseVisualStyleBackColor = True
        '
        'YouCreateBordOff
        '
        Me.YouCreateBordOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YouCreateBordOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouCreateBordOff.FlatAppearance.BorderSize = 0
        Me.YouCreateBordOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateBordOff.Image = My.Resources.Resources.power_off
        Me.YouCreateBordOff.Location = New System.Drawing.Point(558, 8)
        Me.YouCreateBordOff.Name = "YouCreateBordOff"
        Me.YouCreateBordOff.Size = New System.Drawing.Size(18, 18)
        Me.YouCreateBordOff.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.YouCreateBordOff, "Ocultar los bordes del Cuadro Externo del Colage de Creación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.YouCreateBordOff.UseVisualStyleBackColor = True
        '
        'Label1235
        '
        Me.Label1235.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1235.AutoSize = True
        Me.Label1235.ForeColor = System.Drawing.Color.White
        Me.Label1235.Location = New System.Drawing.Point(625, 10)
        Me.Label1235.Name = "Label1235"
        Me.Label1235.Size = New System.Drawing.Size(103, 13)
        Me.Label1235.TabIndex = 1925
        Me.Label1235.Text = "Maximize / Minimize"
        '
        'YouCreateMax
        '
        Me.YouCreateMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YouCreateMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouCreateMax.FlatAppearance.BorderSize = 0
        Me.YouCreateMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateMax.Image = My.Resources.Resources.add
        Me.YouCreateMax.Location = New System.Drawing.Point(768, 8)
        Me.YouCreateMax.Name = "YouCreateMax"
        Me.YouCreateMax.Size = New System.Drawing.Size(18, 18)
        Me.YouCreateMax.TabIndex = 1926
        Me.ToolTip2.SetToolTip(Me.YouCreateMax, "Maximizar el Colage de Tu Creación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.YouCreateMax.UseVisualStyleBackColor = True
        '
        'YouCreateMin
        '
        Me.YouCreateMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YouCreateMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouCreateMin.FlatAppearance.BorderSize = 0
        Me.YouCreateMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateMin.Image = My.Resources.Resources.minus
        Me.YouCreateMin.Location = New System.Drawing.Point(807, 8)
        Me.YouCreateMin.Name = "YouCreateMin"
        Me.YouCreateMin.Size = New System.Drawing.Size(18, 18)
        Me.YouCreateMin.TabIndex = 1927
        Me.ToolTip2.SetToolTip(Me.YouCreateMin, "Minimizar el Colage de Tu Creación.")
        Me.YouCreateMin.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel54.ColumnCount = 11
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.47551!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.527215!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.527215!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.248887!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.28623!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.371105!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.058883!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.248887!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.66997!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.527215!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.058883!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.Label1236, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.CollageIII, 1, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.CloseCollageIII, 2, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1237, 4, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.VideosColBordOn, 5, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.VideosColBordOff, 6, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1239, 8, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.VideosColMax, 9, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.VideosColMin, 10, 0)
        Me.TableLayoutPanel54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(4, 6)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 1
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel54.TabIndex = 9
        '
        'Label1236
        '
        Me.Label1236.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1236.AutoSize = True
        Me.Label1236.ForeColor = System.Drawing.Color.White
        Me.Label1236.Location = New System.Drawing.Point(4, 10)
        Me.Label1236.Name = "Label1236"
        Me.Label1236.Size = New System.Drawing.Size(53, 13)
        Me.Label1236.TabIndex = 1688
        Me.Label1236.Text = "Collage III"
        '
        'CollageIII
        '
        Me.CollageIII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageIII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageIII.FlatAppearance.BorderSize = 0
        Me.CollageIII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageIII.Image = My.Resources.Resources.projection_screen_present
        Me.CollageIII.Location = New System.Drawing.Point(237, 8)
        Me.CollageIII.Name = "CollageIII"
        Me.CollageIII.Size = New System.Drawing.Size(18, 18)
        Me.CollageIII.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.CollageIII, "Accesar el Colage de Patrones.")
        Me.CollageIII.UseVisualStyleBackColor = True
        '
        'CloseCollageIII
        '
        Me.CloseCollageIII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseCollageIII.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollageIII.FlatAppearance.BorderSize = 0
        Me.CloseCollageIII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseCollageIII.Image = My.Resources.Resources.projection_screen
        Me.CloseCollageIII.Location = New System.Drawing.Point(275, 8)
        Me.CloseCollageIII.Name = "CloseCollageIII"
        Me.CloseCollageIII.Size = New System.Drawing.Size(18, 18)
        Me.CloseCollageIII.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.CloseCollageIII, "Cerrar Colage de Patrones.")
        Me.CloseCollageIII.UseVisualStyleBackColor = True
        '
        'Label1237
        '
        Me.Label1237.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1237.AutoSize = True
        Me.Label1237.ForeColor = System.Drawing.Color.White
        Me.Label1237.Location = New System.Drawing.Point(362, 10)
        Me.Label1237.Name = "Label1237"
        Me.Label1237.Size = New System.Drawing.Size(105, 13)
        Me.Label1237.TabIndex = 0
        Me.Label1237.Text = "Presentation Control"
        '
        'VideosColBordOn
        '
        Me.VideosColBordOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideosColBordOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideosColBordOn.FlatAppearance.BorderSize = 0
        Me.VideosColBordOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosColBordOn.Image = My.Resources.Resources.power_on
        Me.VideosColBordOn.Location = New System.Drawing.Point(525, 8)
        Me.VideosColBordOn.Name = "VideosColBordOn"
        Me.VideosColBordOn.Size = New System.Drawing.Size(18, 18)
        Me.VideosColBordOn.TabIndex = 1688
    End Sub

End Class
