Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart64()
        Me.searchButton2.Location = New System.Drawing.Point(523, 27)
        Me.searchButton2.Name = "searchButton2"
        Me.searchButton2.Size = New System.Drawing.Size(13, 15)
        Me.searchButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton2.TabIndex = 1448
        Me.searchButton2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton2, "Search for Music Selection on Player 2." & vbCrLf & "Buscar Selección Musical en el Reproductor 2.")
        '
        'Label196
        '
        Me.Label196.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(662, 3)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(10, 11)
        Me.Label196.TabIndex = 1536
        Me.Label196.Text = "5"
        '
        'searchButton1
        '
        Me.searchButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton1.BackColor = System.Drawing.Color.Transparent
        Me.searchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton1.Image = My.Resources.Resources.user
        Me.searchButton1.Location = New System.Drawing.Point(477, 27)
        Me.searchButton1.Name = "searchButton1"
        Me.searchButton1.Size = New System.Drawing.Size(13, 15)
        Me.searchButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton1.TabIndex = 1223
        Me.searchButton1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton1, "Search for Music Selection on Player 1." & vbCrLf & "Buscar Selección Musical en el Reproductor 1.")
        '
        'Label191
        '
        Me.Label191.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(478, 3)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(10, 11)
        Me.Label191.TabIndex = 1532
        Me.Label191.Text = "1"
        '
        'Label195
        '
        Me.Label195.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(616, 3)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(10, 11)
        Me.Label195.TabIndex = 1535
        Me.Label195.Text = "4"
        '
        'Label192
        '
        Me.Label192.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.White
        Me.Label192.Location = New System.Drawing.Point(524, 3)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(10, 11)
        Me.Label192.TabIndex = 1533
        Me.Label192.Text = "2"
        '
        'Label194
        '
        Me.Label194.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(570, 3)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(10, 11)
        Me.Label194.TabIndex = 1534
        Me.Label194.Text = "3"
        '
        'JunkGroupBoxForFunctionsM
        '
        Me.JunkGroupBoxForFunctionsM.Location = New System.Drawing.Point(506, 172)
        Me.JunkGroupBoxForFunctionsM.Name = "JunkGroupBoxForFunctionsM"
        Me.JunkGroupBoxForFunctionsM.Size = New System.Drawing.Size(0, 0)
        Me.JunkGroupBoxForFunctionsM.TabIndex = 1586
        Me.JunkGroupBoxForFunctionsM.TabStop = False
        Me.JunkGroupBoxForFunctionsM.Text = "junk from selections boxes"
        Me.JunkGroupBoxForFunctionsM.Visible = False
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel45.ColumnCount = 4
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.51497!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.76048!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.16168!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.56288!))
        Me.TableLayoutPanel45.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.fadeOutActionChk, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.FdeActBton, 2, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.fadeOutAction, 3, 0)
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(505, 109)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 1
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(356, 62)
        Me.TableLayoutPanel45.TabIndex = 1585
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(23, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 26)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Activate Cross fade/" & vbCrLf & "Stop Actions" & vbCrLf
        Me.ToolTip2.SetToolTip(Me.Label14, "Activar la Función de " & vbCrLf & "Acciones de Cambios a la" & vbCrLf & "Detención de la Selección.")
        '
        'fadeOutActionChk
        '
        Me.fadeOutActionChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.fadeOutActionChk.AutoSize = True
        Me.fadeOutActionChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fadeOutActionChk.ForeColor = System.Drawing.Color.White
        Me.fadeOutActionChk.Location = New System.Drawing.Point(179, 25)
        Me.fadeOutActionChk.Name = "fadeOutActionChk"
        Me.fadeOutActionChk.Size = New System.Drawing.Size(12, 11)
        Me.fadeOutActionChk.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.fadeOutActionChk, "Activar la Función de " & vbCrLf & "Acciones de Cambios a la" & vbCrLf & "Detención de la Selección." & vbCrLf)
        Me.fadeOutActionChk.UseVisualStyleBackColor = True
        '
        'FdeActBton
        '
        Me.FdeActBton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FdeActBton.BackColor = System.Drawing.Color.LawnGreen
        Me.FdeActBton.Image = My.Resources.Resources.bullet_add_1
        Me.FdeActBton.Location = New System.Drawing.Point(246, 22)
        Me.FdeActBton.Name = "FdeActBton"
        Me.FdeActBton.Size = New System.Drawing.Size(16, 17)
        Me.FdeActBton.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.FdeActBton, "Action Options Menu." & vbCrLf & "Menú de Opciones en Acciones.")
        Me.FdeActBton.UseVisualStyleBackColor = False
        '
        'fadeOutAction
        '
        Me.fadeOutAction.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.fadeOutAction.Location = New System.Drawing.Point(313, 21)
        Me.fadeOutAction.Name = "fadeOutAction"
        Me.fadeOutAction.Size = New System.Drawing.Size(18, 20)
        Me.fadeOutAction.TabIndex = 3
        Me.fadeOutAction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.fadeOutAction, "Enter Action Number." & vbCrLf & "Entrar Número de Acción" & vbCrLf & "Acciones de Cambios a la" & vbCrLf & "Detención de la Selección." & vbCrLf & vbLf)
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.Label494, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label126, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label123, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ActivateReset, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.DaTeLabel, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.STimeLabel, 1, 1)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 37)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(218, 57)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Label494
        '
        Me.Label494.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label494.AutoSize = True
        Me.Label494.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label494.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.White
        Me.Label494.Location = New System.Drawing.Point(174, 8)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(34, 13)
        Me.Label494.TabIndex = 1580
        Me.Label494.Text = "Reset"
        '
        'Label126
        '
        Me.Label126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label126.AutoSize = True
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label126.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(94, 8)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(68, 13)
        Me.Label126.TabIndex = 1579
        Me.Label126.Text = "Current Time"
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label123.AutoSize = True
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label123.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(11, 8)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(68, 13)
        Me.Label123.TabIndex = 1578
        Me.Label123.Text = "Current Date"
        '
        'ActivateReset
        '
        Me.ActivateReset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateReset.BackColor = System.Drawing.Color.Transparent
        Me.ActivateReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActivateReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActivateReset.FlatAppearance.BorderSize = 0
        Me.ActivateReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateReset.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateReset.Image = My.Resources.Resources.hand_point
        Me.ActivateReset.Location = New System.Drawing.Point(185, 34)
        Me.ActivateReset.Name = "ActivateReset"
        Me.ActivateReset.Size = New System.Drawing.Size(13, 16)
        Me.ActivateReset.TabIndex = 1532
        Me.ToolTip2.SetToolTip(Me.ActivateReset, "Reset All." & vbCrLf & "Resetear Todo.")
        Me.ActivateReset.UseVisualStyleBackColor = False
        '
        'DaTeLabel
        '
        Me.DaTeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DaTeLabel.AutoSize = True
        Me.DaTeLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DaTeLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaTeLabel.ForeColor = System.Drawing.Color.White
        Me.DaTeLabel.Location = New System.Drawing.Point(4, 33)
        Me.DaTeLabel.Name = "DaTeLabel"
        Me.DaTeLabel.Size = New System.Drawing.Size(83, 19)
        Me.DaTeLabel.TabIndex = 1374
        Me.DaTeLabel.Text = "00-00-0000"
        '
        'STimeLabel
        '
        Me.STimeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.STimeLabel.AutoSize = True
        Me.STimeLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.STimeLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STimeLabel.ForeColor = System.Drawing.Color.White
        Me.STimeLabel.Location = New System.Drawing.Point(99, 33)
        Me.STimeLabel.Name = "STimeLabel"
        Me.STimeLabel.Size = New System.Drawing.Size(57, 19)
        Me.STimeLabel.TabIndex = 1129
        Me.STimeLabel.Text = "0:00:00"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 14
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.410257!))
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum1, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum2, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum3, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum5, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum6, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum7, 8, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum8, 9, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum9, 10, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum10, 11, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum11, 12, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum12, 13, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.funtionlabel, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.functionNum4, 5, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 178)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(855, 26)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'functionNum
        '
        Me.functionNum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum.ForeColor = System.Drawing.Color.White
        Me.functionNum.Location = New System.Drawing.Point(161, 5)
        Me.functionNum.Name = "functionNum"
        Me.functionNum.ReadOnly = True
        Me.functionNum.Size = New System.Drawing.Size(15, 18)
        Me.functionNum.TabIndex = 1585
        Me.functionNum.Text = "-"
        Me.functionNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum, "Function Activated." & vbCrLf & "Función Activada.")
        Me.functionNum.Visible = False
        '
        'functionNum1
        '
        Me.functionNum1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum1.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum1.ForeColor = System.Drawing.Color.White
        Me.functionNum1.Location = New System.Drawing.Point(215, 5)
        Me.functionNum1.Name = "functionNum1"
        Me.functionNum1.ReadOnly = True
        Me.functionNum1.Size = New System.Drawing.Size(15, 18)
        Me.functionNum1.TabIndex = 1451
        Me.functionNum1.Text = "-"
        Me.functionNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum1, "Function Activated." & vbCrLf & "Función Activada.")
        Me.functionNum1.Visible = False
        '
        'functionNum2
        '
        Me.functionNum2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum2.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum2.ForeColor = System.Drawing.Color.White
        Me.functionNum2.Location = New System.Drawing.Point(269, 5)
        Me.functionNum2.Name = "functionNum2"
        Me.functionNum2.ReadOnly = True
        Me.functionNum2.Size = New System.Drawing.Size(15, 18)
        Me.functionNum2.TabIndex = 1586
        Me.functionNum2.Text = "-"
        Me.functionNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum2, "Function Activated." & vbCrLf & "Función Activada.")
        Me.functionNum2.Visible = False
        '
        'functionNum3
        '
        Me.functionNum3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum3.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum3.ForeColor = System.Drawing.Color.White
        Me.functionNum3.Location = New System.Drawing.Point(323, 5)
        Me.functionNum3.Name = "functionNum3"
        Me.functionNum3.ReadOnly = True
        Me.functionNum3.Size = New System.Drawing.Size(15, 17)
        Me.functionNum3.TabIndex = 1587
        Me.functionNum3.Text = "-"
        Me.functionNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum3, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum3.Visible = False
        '
        'functionNum5
        '
        Me.functionNum5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum5.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum5.ForeColor = System.Drawing.Color.White
        Me.functionNum5.Location = New System.Drawing.Point(431, 5)
        Me.functionNum5.Name = "functionNum5"
        Me.functionNum5.ReadOnly = True
        Me.functionNum5.Size = New System.Drawing.Size(15, 17)
        Me.functionNum5.TabIndex = 1588
        Me.functionNum5.Text = "-"
        Me.functionNum5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum5, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum5.Visible = False
        '
        'functionNum6
        '
        Me.functionNum6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum6.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum6.ForeColor = System.Drawing.Color.White
        Me.functionNum6.Location = New System.Drawing.Point(485, 5)
        Me.functionNum6.Name = "functionNum6"
        Me.functionNum6.ReadOnly = True
        Me.functionNum6.Size = New System.Drawing.Size(15, 17)
        Me.functionNum6.TabIndex = 1590
        Me.functionNum6.Text = "-"
        Me.functionNum6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum6, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum6.Visible = False
        '
        'functionNum7
        '
        Me.functionNum7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum7.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum7.ForeColor = System.Drawing.Color.White
        Me.functionNum7.Location = New System.Drawing.Point(539, 5)
        Me.functionNum7.Name = "functionNum7"
        Me.functionNum7.ReadOnly = True
        Me.functionNum7.Size = New System.Drawing.Size(15, 17)
        Me.functionNum7.TabIndex = 1591
        Me.functionNum7.Text = "-"
        Me.functionNum7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum7, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum7.Visible = False
        '
        'functionNum8
        '
        Me.functionNum8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum8.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum8.ForeColor = System.Drawing.Color.White
        Me.functionNum8.Location = New System.Drawing.Point(593, 5)
        Me.functionNum8.Name = "functionNum8"
        Me.functionNum8.ReadOnly = True
        Me.functionNum8.Size = New System.Drawing.Size(15, 17)
        Me.functionNum8.TabIndex = 1592
        Me.functionNum8.Text = "-"
        Me.functionNum8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum8, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum8.Visible = False
        '
        'functionNum9
        '
        Me.functionNum9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum9.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum9.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum9.ForeColor = System.Drawing.Color.White
        Me.functionNum9.Location = New System.Drawing.Point(647, 5)
        Me.functionNum9.Name = "functionNum9"
        Me.functionNum9.ReadOnly = True
        Me.functionNum9.Size = New System.Drawing.Size(15, 17)
        Me.functionNum9.TabIndex = 1593
        Me.functionNum9.Text = "-"
        Me.functionNum9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum9, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum9.Visible = False
        '
        'functionNum10
        '
        Me.functionNum10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum10.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum10.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum10.ForeColor = System.Drawing.Color.White
        Me.functionNum10.Location = New System.Drawing.Point(701, 5)
        Me.functionNum10.Name = "functionNum10"
        Me.functionNum10.ReadOnly = True
        Me.functionNum10.Size = New System.Drawing.Size(15, 17)
        Me.functionNum10.TabIndex = 1594
        Me.functionNum10.Text = "-"
        Me.functionNum10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum10, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum10.Visible = False
        '
        'functionNum11
        '
        Me.functionNum11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum11.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum11.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum11.ForeColor = System.Drawing.Color.White
        Me.functionNum11.Location = New System.Drawing.Point(755, 5)
        Me.functionNum11.Name = "functionNum11"
        Me.functionNum11.ReadOnly = True
        Me.functionNum11.Size = New System.Drawing.Size(15, 17)
        Me.functionNum11.TabIndex = 1595
        Me.functionNum11.Text = "-"
        Me.functionNum11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum11, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum11.Visible = False
        '
        'functionNum12
        '
        Me.functionNum12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum12.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum12.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum12.ForeColor = System.Drawing.Color.White
        Me.functionNum12.Location = New System.Drawing.Point(814, 5)
        Me.functionNum12.Name = "functionNum12"
        Me.functionNum12.ReadOnly = True
        Me.functionNum12.Size = New System.Drawing.Size(15, 17)
        Me.functionNum12.TabIndex = 1596
        Me.functionNum12.Text = "-"
        Me.functionNum12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.functionNum12, "Function Activated." & vbCrLf & "Función Activada." & vbCrLf)
        Me.functionNum12.Visible = False
        '
        'funtionlabel
        '
        Me.funtionlabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.funtionlabel.AutoSize = True
        Me.funtionlabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.funtionlabel.ForeColor = System.Drawing.Color.White
        Me.funtionlabel.Location = New System.Drawing.Point(23, 7)
        Me.funtionlabel.Name = "funtionlabel"
        Me.funtionlabel.Size = New System.Drawing.Size(96, 13)
        Me.funtionlabel.TabIndex = 1460
        Me.funtionlabel.Text = "Function Activated:"
        '
        'functionNum4
        '
        Me.functionNum4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.functionNum4.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.functionNum4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functionNum4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionNum4.ForeColor = System.Drawing.Color.White
        Me.functionNum4.Location = New System.Drawing.Point(377, 5)
        Me.functionNum4.Name = "functionNum4"
        Me.functionNum4.Size = New System.Drawing.Size(15, 17)
        Me.functionNum4.TabIndex = 1597
        Me.functionNum4.Text = "-"
        Me.functionNum4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.functionNum4.Visible = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 8
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.Label583, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label582, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label575, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.OPTTimeBox1, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label500, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.actionsTbtn1, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label498, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label497, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TAinstTimePutter, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label495, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TAinstdatePutter, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.dateBox1, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TimeBox1, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.DatechkActbox1, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TimechkActivatebox1, 3, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 109)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(488, 62)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label583
        '
        Me.Label583.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label583.AutoSize = True
        Me.Label583.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label583.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label583.Location = New System.Drawing.Point(431, 9)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(41, 13)
        Me.Label583.TabIndex = 1541
        Me.Label583.Text = "Actions"
        '
        'Label582
        '
        Me.Label582.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label582.AutoSize = True
        Me.Label582.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label582.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label582.Location = New System.Drawing.Point(374, 9)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(38, 13)
        Me.Label582.TabIndex = 1540
        Me.Label582.Text = "Option"
        '
        'Label575
        '
        Me.Label575.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label575.AutoSize = True
        Me.Label575.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label575.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label575.Location = New System.Drawing.Point(240, 9)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(29, 13)
        Me.Label575.TabIndex = 1539
        Me.Label575.Text = "Auto"
        '
        'OPTTimeBox1
        '
        Me.OPTTimeBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OPTTimeBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTTimeBox1.Location = New System.Drawing.Point(383, 37)
        Me.OPTTimeBox1.MaxLength = 2
        Me.OPTTimeBox1.Name = "OPTTimeBox1"
        Me.OPTTimeBox1.Size = New System.Drawing.Size(19, 18)
        Me.OPTTimeBox1.TabIndex = 1453
        Me.OPTTimeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.OPTTimeBox1, "Enter Action Number." & vbCrLf & "Entrar Número de Acción." & vbCrLf)
        '
        'Label500
        '
        Me.Label500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label500.AutoSize = True
        Me.Label500.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label500.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label500.Location = New System.Drawing.Point(188, 9)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(45, 13)
        Me.Label500.TabIndex = 1538
        Me.Label500.Text = "Activate" & vbCrLf
        '
        'actionsTbtn1
        '
        Me.actionsTbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.actionsTbtn1.BackColor = System.Drawing.Color.LawnGreen
        Me.actionsTbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actionsTbtn1.FlatAppearance.BorderSize = 0
        Me.actionsTbtn1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actionsTbtn1.Image = My.Resources.Resources.bullet_add_1
        Me.actionsTbtn1.Location = New System.Drawing.Point(443, 37)
        Me.actionsTbtn1.Name = "actionsTbtn1"
        Me.actionsTbtn1.Size = New System.Drawing.Size(16, 17)
        Me.actionsTbtn1.TabIndex = 1441
        Me.actionsTbtn1.UseVisualStyleBackColor = False
        '
        'Label498
        '
        Me.Label498.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label498.AutoSize = True
        Me.Label498.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label498.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label498.Location = New System.Drawing.Point(56, 9)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(29, 13)
        Me.Label498.TabIndex = 1536
        Me.Label498.Text = "Auto"
        '
        'Label497
        '
        Me.Label497.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label497.AutoSize = True
        Me.Label497.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label497.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label497.Location = New System.Drawing.Point(4, 9)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(45, 13)
        Me.Label497.TabIndex = 1535
        Me.Label497.Text = "Activate"
        '
        'TAinstTimePutter
        '
        Me.TAinstTimePutter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAinstTimePutter.BackColor = System.Drawing.Color.Transparent
        Me.TAinstTimePutter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TAinstTimePutter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter.FlatAppearance.BorderSize = 0
        Me.TAinstTimePutter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAinstTimePutter.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAinstTimePutter.Image = My.Resources.Resources.clock
        Me.TAinstTimePutter.Location = New System.Drawing.Point(246, 38)
        Me.TAinstTimePutter.Name = "TAinstTimePutter"
        Me.TAinstTimePutter.Size = New System.Drawing.Size(16, 16)
        Me.TAinstTimePutter.TabIndex = 1534
        Me.ToolTip2.SetToolTip(Me.TAinstTimePutter, "Use Current Time." & vbCrLf & "User la Hora Actual.")
        Me.TAinstTimePutter.UseVisualStyleBackColor = False
        '
        'Label495
        '
        Me.Label495.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label495.AutoSize = True
        Me.Label495.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label495.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label495.Location = New System.Drawing.Point(293, 9)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(57, 13)
        Me.Label495.TabIndex = 1481
        Me.Label495.Text = "Input Time"
        '
        'TAinstdatePutter
        '
        Me.TAinstdatePutter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAinstdatePutter.BackColor = System.Drawing.Color.Black
        Me.TAinstdatePutter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TAinstdatePutter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter.FlatAppearance.BorderSize = 0
        Me.TAinstdatePutter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAinstdatePutter.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAinstdatePutter.Image = My.Resources.Resources.calendar_2
        Me.TAinstdatePutter.Location = New System.Drawing.Point(64, 38)
        Me.TAinstdatePutter.Name = "TAinstdatePutter"
        Me.TAinstdatePutter.Size = New System.Drawing.Size(13, 16)
        Me.TAinstdatePutter.TabIndex = 1533
        Me.ToolTip2.SetToolTip(Me.TAinstdatePutter, "Use Current Date." & vbCrLf & "User la Fecha de Hoy." & vbCrLf)
        Me.TAinstdatePutter.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label22.Location = New System.Drawing.Point(108, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 1480
        Me.Label22.Text = "Enter Date"
        '
        'dateBox1
        '
        Me.dateBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dateBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dateBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dateBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateBox1.ForeColor = System.Drawing.Color.White
        Me.dateBox1.Location = New System.Drawing.Point(92, 34)
        Me.dateBox1.Name = "dateBox1"
        Me.dateBox1.Size = New System.Drawing.Size(89, 23)
        Me.dateBox1.TabIndex = 1479
        Me.dateBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.dateBox1, "Enter Date." & vbCrLf & "Entrar Fecha." & vbCrLf)
        '
        'TimeBox1
        '
        Me.TimeBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimeBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TimeBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeBox1.ForeColor = System.Drawing.Color.White
        Me.TimeBox1.Location = New System.Drawing.Point(276, 34)
        Me.TimeBox1.Name = "TimeBox1"
        Me.TimeBox1.Size = New System.Drawing.Size(91, 23)
        Me.TimeBox1.TabIndex = 1448
        Me.TimeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.TimeBox1, "Enter Time." & vbCrLf & "Entrar Hora." & vbCrLf)
        '
        'DatechkActbox1
        '
        Me.DatechkActbox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DatechkActbox1.AutoSize = True
        Me.DatechkActbox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DatechkActbox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DatechkActbox1.ForeColor = System.Drawing.Color.White
        Me.DatechkActbox1.Location = New System.Drawing.Point(20, 40)
        Me.DatechkActbox1.Name = "DatechkActbox1"
        Me.DatechkActbox1.Size = New System.Drawing.Size(12, 11)
        Me.DatechkActbox1.TabIndex = 1480
        Me.ToolTip2.SetToolTip(Me.DatechkActbox1, "Activar.")
        Me.DatechkActbox1.UseVisualStyleBackColor = True
        '
        'TimechkActivatebox1
        '
        Me.TimechkActivatebox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimechkActivatebox1.AutoSize = True
        Me.TimechkActivatebox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TimechkActivatebox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TimechkActivatebox1.ForeColor = System.Drawing.Color.White
        Me.TimechkActivatebox1.Location = New System.Drawing.Point(204, 40)
        Me.TimechkActivatebox1.Name = "TimechkActivatebox1"
        Me.TimechkActivatebox1.Size = New System.Drawing.Size(12, 11)
        Me.TimechkActivatebox1.TabIndex = 1449
        Me.ToolTip2.SetToolTip(Me.TimechkActivatebox1, "Activar.")
        Me.TimechkActivatebox1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label486, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label54, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PlayerOption, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox42, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label58, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.StartPlayer, 0, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(227, 37)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(634, 57)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label486
        '
        Me.Label486.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label486.AutoSize = True
        Me.Label486.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label486.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.ForeColor = System.Drawing.Color.White
        Me.Label486.Location = New System.Drawing.Point(487, 8)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(82, 13)
        Me.Label486.TabIndex = 1579
        Me.Label486.Text = "Abort Shutdown"
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label54.AutoSize = True
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(280, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(74, 13)
        Me.Label54.TabIndex = 1575
        Me.Label54.Text = "Choose Player"
        '
        'PlayerOption
        '
        Me.PlayerOption.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerOption.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlayerOption.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerOption.Location = New System.Drawing.Point(307, 32)
        Me.PlayerOption.MaxLength = 1
        Me.PlayerOption.Name = "PlayerOption"
        Me.PlayerOption.Size = New System.Drawing.Size(19, 21)
        Me.PlayerOption.TabIndex = 1573
        Me.PlayerOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerOption, "Enter Player Number." & vbCrLf & "Entrar Número de Reproductor." & vbCrLf)
        '
        'PictureBox42
        '
        Me.PictureBox42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox42.BackColor = System.Drawing.Color.Black
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox42.Image = My.Resources.Resources.control_stop
        Me.PictureBox42.Location = New System.Drawing.Point(519, 33)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 1157
        Me.PictureBox42.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureBox42, "Abort Shutdown." & vbCrLf & "Abortar Apagar la Computadora.")
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(75, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(62, 13)
        Me.Label58.TabIndex = 1576
        Me.Label58.Text = "Start Player"
        '
        'StartPlayer
        '
        Me.StartPlayer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StartPlayer.AutoSize = True
        Me.StartPlayer.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StartPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartPlayer.ForeColor = System.Drawing.Color.White
        Me.StartPlayer.Location = New System.Drawing.Point(100, 37)
        Me.StartPlayer.Name = "StartPlayer"
        Me.StartPlayer.Size = New System.Drawing.Size(12, 11)
        Me.StartPlayer.TabIndex = 1424
        Me.StartPlayer.UseVisualStyleBackColor = True
        '
        'AutomaticSProgRepeat2
        '
        Me.AutomaticSProgRepeat2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutomaticSProgRepeat2.AutoSize = True
        Me.AutomaticSProgRepeat2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AutomaticSProgRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AutomaticSProgRepeat2.Location = New System.Drawing.Point(413, 149)
        Me.AutomaticSProgRepeat2.Name = "AutomaticSProgRepeat2"
        Me.AutomaticSProgRepeat2.Size = New System.Drawing.Size(13, 12)
        Me.AutomaticSProgRepeat2.TabIndex = 1467
        Me.AutomaticSProgRepeat2.UseVisualStyleBackColor = True
        Me.AutomaticSProgRepeat2.Visible = False
    End Sub

    Friend WithEvents searchButton2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents searchButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents JunkGroupBoxForFunctionsM As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel45 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fadeOutActionChk As System.Windows.Forms.CheckBox
    Friend WithEvents FdeActBton As System.Windows.Forms.Button
    Friend WithEvents fadeOutAction As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents ActivateReset As System.Windows.Forms.Button
    Friend WithEvents DaTeLabel As System.Windows.Forms.Label
    Friend WithEvents STimeLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents functionNum As System.Windows.Forms.TextBox
    Friend WithEvents functionNum1 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum2 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum3 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum5 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum6 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum7 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum8 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum9 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum10 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum11 As System.Windows.Forms.TextBox
    Friend WithEvents functionNum12 As System.Windows.Forms.TextBox
    Friend WithEvents funtionlabel As System.Windows.Forms.Label
    Friend WithEvents functionNum4 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents OPTTimeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents actionsTbtn1 As System.Windows.Forms.Button
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents TAinstTimePutter As System.Windows.Forms.Button
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents TAinstdatePutter As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dateBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TimeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DatechkActbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TimechkActivatebox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PlayerOption As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents StartPlayer As System.Windows.Forms.CheckBox
    Friend WithEvents AutomaticSProgRepeat2 As System.Windows.Forms.CheckBox
End Class
