Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        '
        'Label656
        '
        Label656.ForeColor = System.Drawing.Color.DarkKhaki
        Label656.Location = New System.Drawing.Point(173, 13)
        Label656.Name = "Label656"
        Label656.Size = New System.Drawing.Size(13, 13)
        Label656.TabIndex = 1907
        Label656.Text = "3"
        '
        'Label658
        '
        Label658.Anchor = System.Windows.Forms.AnchorStyles.None
        Label658.AutoSize = True
        Label658.BackColor = System.Drawing.Color.Transparent
        Label658.Cursor = System.Windows.Forms.Cursors.Hand
        Label658.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label658.ForeColor = System.Drawing.Color.DarkKhaki
        Label658.Location = New System.Drawing.Point(231, 13)
        Label658.Name = "Label658"
        Label658.Size = New System.Drawing.Size(16, 13)
        Label658.TabIndex = 1908
        Label658.Text = "5:"
        '
        'Label657
        '
        Label657.Anchor = System.Windows.Forms.AnchorStyles.None
        Label657.AutoSize = True
        Label657.BackColor = System.Drawing.Color.Transparent
        Label657.Cursor = System.Windows.Forms.Cursors.Hand
        Label657.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label657.ForeColor = System.Drawing.Color.DarkKhaki
        Label657.Location = New System.Drawing.Point(203, 13)
        Label657.Name = "Label657"
        Label657.Size = New System.Drawing.Size(13, 13)
        Label657.TabIndex = 1907
        Label657.Text = "4"
        '
        'Label713
        '
        Label713.Anchor = System.Windows.Forms.AnchorStyles.None
        Label713.AutoSize = True
        Label713.BackColor = System.Drawing.Color.Transparent
        Label713.Cursor = System.Windows.Forms.Cursors.Hand
        Label713.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label713.ForeColor = System.Drawing.Color.DarkKhaki
        Label713.Location = New System.Drawing.Point(113, 13)
        Label713.Name = "Label713"
        Label713.Size = New System.Drawing.Size(13, 13)
        Label713.TabIndex = 1906
        Label713.Text = "1"
        '
        'Label655
        '
        Label655.Anchor = System.Windows.Forms.AnchorStyles.None
        Label655.AutoSize = True
        Label655.BackColor = System.Drawing.Color.Transparent
        Label655.Cursor = System.Windows.Forms.Cursors.Hand
        Label655.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label655.ForeColor = System.Drawing.Color.DarkKhaki
        Label655.Location = New System.Drawing.Point(143, 13)
        Label655.Name = "Label655"
        Label655.Size = New System.Drawing.Size(13, 13)
        Label655.TabIndex = 1911
        Label655.Text = "2"
        '
        'TAtextOptInput1
        '
        Me.TAtextOptInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput1.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput1.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput1.Location = New System.Drawing.Point(109, 49)
        Me.TAtextOptInput1.Name = "TAtextOptInput1"
        Me.TAtextOptInput1.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput1.TabIndex = 1686
        Me.TAtextOptInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput1, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción.")
        '
        'TAtextOptInput2
        '
        Me.TAtextOptInput2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput2.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput2.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput2.Location = New System.Drawing.Point(139, 49)
        Me.TAtextOptInput2.Name = "TAtextOptInput2"
        Me.TAtextOptInput2.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput2.TabIndex = 1906
        Me.TAtextOptInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput2, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TAtextOptInput3
        '
        Me.TAtextOptInput3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput3.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput3.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput3.Location = New System.Drawing.Point(169, 49)
        Me.TAtextOptInput3.Name = "TAtextOptInput3"
        Me.TAtextOptInput3.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput3.TabIndex = 1907
        Me.TAtextOptInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput3, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TAtextOptInput4
        '
        Me.TAtextOptInput4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput4.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput4.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput4.Location = New System.Drawing.Point(199, 49)
        Me.TAtextOptInput4.Name = "TAtextOptInput4"
        Me.TAtextOptInput4.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput4.TabIndex = 1907
        Me.TAtextOptInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput4, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TAtextOptInput5
        '
        Me.TAtextOptInput5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput5.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput5.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput5.Location = New System.Drawing.Point(229, 49)
        Me.TAtextOptInput5.Name = "TAtextOptInput5"
        Me.TAtextOptInput5.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput5.TabIndex = 1907
        Me.TAtextOptInput5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput5, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TAtextOptInput6
        '
        Me.TAtextOptInput6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput6.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput6.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput6.Location = New System.Drawing.Point(259, 49)
        Me.TAtextOptInput6.Name = "TAtextOptInput6"
        Me.TAtextOptInput6.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput6.TabIndex = 1908
        Me.TAtextOptInput6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput6, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TAtextOptInput7
        '
        Me.TAtextOptInput7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAtextOptInput7.BackColor = System.Drawing.Color.White
        Me.TAtextOptInput7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAtextOptInput7.ForeColor = System.Drawing.Color.Black
        Me.TAtextOptInput7.Location = New System.Drawing.Point(289, 49)
        Me.TAtextOptInput7.Name = "TAtextOptInput7"
        Me.TAtextOptInput7.Size = New System.Drawing.Size(20, 20)
        Me.TAtextOptInput7.TabIndex = 1909
        Me.TAtextOptInput7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.TAtextOptInput7, "Enter Action Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de Acción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GlobConFClose
        '
        Me.GlobConFClose.BackColor = System.Drawing.Color.Red
        Me.GlobConFClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GlobConFClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.GlobConFClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobConFClose.ForeColor = System.Drawing.Color.White
        Me.GlobConFClose.Location = New System.Drawing.Point(8, 174)
        Me.GlobConFClose.Name = "GlobConFClose"
        Me.GlobConFClose.Size = New System.Drawing.Size(853, 9)
        Me.GlobConFClose.TabIndex = 1912
        Me.ToolTip1.SetToolTip(Me.GlobConFClose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        Me.GlobConFClose.UseVisualStyleBackColor = False
        '
        'JunkPanel
        '
        Me.JunkPanel.Controls.Add(Me.UserInputSeconds2)
        Me.JunkPanel.Location = New System.Drawing.Point(9, 169)
        Me.JunkPanel.Name = "JunkPanel"
        Me.JunkPanel.Size = New System.Drawing.Size(0, 0)
        Me.JunkPanel.TabIndex = 1909
        Me.JunkPanel.Visible = False
        '
        'UserInputSeconds2
        '
        Me.UserInputSeconds2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserInputSeconds2.Location = New System.Drawing.Point(13, 27)
        Me.UserInputSeconds2.Name = "UserInputSeconds2"
        Me.UserInputSeconds2.Size = New System.Drawing.Size(23, 13)
        Me.UserInputSeconds2.TabIndex = 0
        Me.UserInputSeconds2.Visible = False
        '
        'CodeAdd8
        '
        Me.CodeAdd8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CodeAdd8.AutoSize = True
        Me.CodeAdd8.BackColor = System.Drawing.Color.Transparent
        Me.CodeAdd8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeAdd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeAdd8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeAdd8.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeAdd8.Location = New System.Drawing.Point(1186, 178)
        Me.CodeAdd8.Name = "CodeAdd8"
        Me.CodeAdd8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeAdd8.Size = New System.Drawing.Size(25, 13)
        Me.CodeAdd8.TabIndex = 1882
        Me.CodeAdd8.Text = "8"
        Me.CodeAdd8.UseVisualStyleBackColor = False
        Me.CodeAdd8.Visible = False
        '
        'CodeRepeat7
        '
        Me.CodeRepeat7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CodeRepeat7.AutoSize = True
        Me.CodeRepeat7.BackColor = System.Drawing.Color.Transparent
        Me.CodeRepeat7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeRepeat7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeRepeat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeRepeat7.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeRepeat7.Location = New System.Drawing.Point(1167, 190)
        Me.CodeRepeat7.Name = "CodeRepeat7"
        Me.CodeRepeat7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeRepeat7.Size = New System.Drawing.Size(25, 13)
        Me.CodeRepeat7.TabIndex = 1881
        Me.CodeRepeat7.Text = "7"
        Me.CodeRepeat7.UseVisualStyleBackColor = False
        Me.CodeRepeat7.Visible = False
        '
        'CodeRaiseV6
        '
        Me.CodeRaiseV6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CodeRaiseV6.AutoSize = True
        Me.CodeRaiseV6.BackColor = System.Drawing.Color.Transparent
        Me.CodeRaiseV6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeRaiseV6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeRaiseV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeRaiseV6.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeRaiseV6.Location = New System.Drawing.Point(1125, 187)
        Me.CodeRaiseV6.Name = "CodeRaiseV6"
        Me.CodeRaiseV6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeRaiseV6.Size = New System.Drawing.Size(25, 13)
        Me.CodeRaiseV6.TabIndex = 1880
        Me.CodeRaiseV6.Text = "6"
        Me.CodeRaiseV6.UseVisualStyleBackColor = False
        Me.CodeRaiseV6.Visible = False
        '
        'CodeLowerV5
        '
        Me.CodeLowerV5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CodeLowerV5.AutoSize = True
        Me.CodeLowerV5.BackColor = System.Drawing.Color.Transparent
        Me.CodeLowerV5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CodeLowerV5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CodeLowerV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLowerV5.ForeColor = System.Drawing.Color.DarkKhaki
        Me.CodeLowerV5.Location = New System.Drawing.Point(1152, 168)
        Me.CodeLowerV5.Name = "CodeLowerV5"
        Me.CodeLowerV5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeLowerV5.Size = New System.Drawing.Size(25, 13)
        Me.CodeLowerV5.TabIndex = 1879
        Me.CodeLowerV5.Text = "5"
        Me.CodeLowerV5.UseVisualStyleBackColor = False
        Me.CodeLowerV5.Visible = False
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage17)
        Me.TabControl7.Controls.Add(Me.TabPage20)
        Me.TabControl7.Controls.Add(Me.TabPage69)
        Me.TabControl7.Controls.Add(Me.TabPage71)
        Me.TabControl7.Controls.Add(Me.TabPage72)
        Me.TabControl7.Controls.Add(Me.TabPage73)
        Me.TabControl7.Controls.Add(Me.TabPage21)
        Me.TabControl7.Controls.Add(Me.TabPage19)
        Me.TabControl7.Controls.Add(Me.TabPage18)
        Me.TabControl7.Controls.Add(Me.TabPage31)
        Me.TabControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl7.Location = New System.Drawing.Point(8, 214)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(853, 134)
        Me.TabControl7.TabIndex = 1685
        Me.ToolTip1.SetToolTip(Me.TabControl7, "Configuraciones Generales II.")
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.Black
        Me.TabPage17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage17.Controls.Add(Me.MainListBox1)
        Me.TabPage17.Controls.Add(Me.MainLOptions)
        Me.TabPage17.Controls.Add(Me.TableLayoutPanel20)
        Me.TabPage17.Controls.Add(Me.MainFoward)
        Me.TabPage17.Controls.Add(Me.MainBackward)
        Me.TabPage17.Controls.Add(Me.MainTrackBar)
        Me.TabPage17.Controls.Add(Me.MainAddSelect)
        Me.TabPage17.Controls.Add(Me.MainRemoveSelect)
        Me.TabPage17.Controls.Add(Me.MainStop)
        Me.TabPage17.Controls.Add(Me.MainPlay)
        Me.TabPage17.Controls.Add(Me.MainListRepeat)
        Me.TabPage17.Controls.Add(Me.MainListPause)
        Me.TabPage17.Controls.Add(Me.MainListBoxQty)
        Me.TabPage17.Controls.Add(Me.ProgressBar15)
        Me.TabPage17.Controls.Add(Me.RmveAllSelGroupBx)
        Me.TabPage17.Controls.Add(Me.MainLNormal)
        Me.TabPage17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage17.ForeColor = System.Drawing.Color.White
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(845, 108)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Main Player"
        Me.ToolTip1.SetToolTip(Me.TabPage17, "EL Reproductor Principal.")
        '
        'MainListBox1
        '
        Me.MainListBox1.AccessibleDescription = ""
        Me.MainListBox1.AllowDrop = True
        Me.MainListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainListBox1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MainListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MainListBox1.FormattingEnabled = True
        Me.MainListBox1.Location = New System.Drawing.Point(126, 33)
        Me.MainListBox1.Name = "MainListBox1"
        Me.MainListBox1.Size = New System.Drawing.Size(555, 43)
        Me.MainListBox1.TabIndex = 1674
        Me.ToolTip2.SetToolTip(Me.MainListBox1, "Add Main Player Selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones para el Repro" & _
                "ductor Principal aquí.")
        '
        'MainLOptions
        '
        Me.MainLOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainLOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainLOptions.FlatAppearance.BorderSize = 0
        Me.MainLOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainLOptions.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainLOptions.Image = My.Resources.Resources.arrow_left
        Me.MainLOptions.Location = New System.Drawing.Point(805, 45)
        Me.MainLOptions.Name = "MainLOptions"
        Me.MainLOptions.Size = New System.Drawing.Size(18, 18)
        Me.MainLOptions.TabIndex = 1689
        Me.ToolTip1.SetToolTip(Me.MainLOptions, "View Main Controller Player Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar las Opciones del Repro" & _
                "ductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Principal del Controlador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainLOptions.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.ExtToVidCollageChk, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.ScreenPlayerCall, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.ExtendToMainPlayer, 0, 0)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 3
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(0, 0)
        Me.TableLayoutPanel20.TabIndex = 1685
        '
        'ExtToVidCollageChk
        '
        Me.ExtToVidCollageChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtToVidCollageChk.AutoSize = True
        Me.ExtToVidCollageChk.BackColor = System.Drawing.Color.Black
        Me.ExtToVidCollageChk.FlatAppearance.BorderSize = 0
        Me.ExtToVidCollageChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ExtToVidCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtToVidCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtToVidCollageChk.ForeColor = System.Drawing.Color.White
        Me.ExtToVidCollageChk.Location = New System.Drawing.Point(4, 6)
        Me.ExtToVidCollageChk.Name = "ExtToVidCollageChk"
        Me.ExtToVidCollageChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtToVidCollageChk.Size = New System.Drawing.Size(1, 1)
        Me.ExtToVidCollageChk.TabIndex = 1704
        Me.ExtToVidCollageChk.Text = "Extend to Collage With Video" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ExtToVidCollageChk.UseVisualStyleBackColor = False
        '
        'ScreenPlayerCall
        '
        Me.ScreenPlayerCall.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ScreenPlayerCall.AutoSize = True
        Me.ScreenPlayerCall.BackColor = System.Drawing.Color.Black
        Me.ScreenPlayerCall.FlatAppearance.BorderSize = 0
        Me.ScreenPlayerCall.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ScreenPlayerCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenPlayerCall.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenPlayerCall.ForeColor = System.Drawing.Color.White
        Me.ScreenPlayerCall.Location = New System.Drawing.Point(4, 5)
        Me.ScreenPlayerCall.Name = "ScreenPlayerCall"
        Me.ScreenPlayerCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScreenPlayerCall.Size = New System.Drawing.Size(1, 1)
        Me.ScreenPlayerCall.TabIndex = 1703
        Me.ScreenPlayerCall.Text = "Extend to the External Player Screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ScreenPlayerCall.UseVisualStyleBackColor = False
        '
        'ExtendToMainPlayer
        '
        Me.ExtendToMainPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtendToMainPlayer.AutoSize = True
        Me.ExtendToMainPlayer.BackColor = System.Drawing.Color.Black
        Me.ExtendToMainPlayer.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ExtendToMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendToMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToMainPlayer.ForeColor = System.Drawing.Color.DarkKhaki
        Me.ExtendToMainPlayer.Location = New System.Drawing.Point(4, 4)
        Me.ExtendToMainPlayer.Name = "ExtendToMainPlayer"
        Me.ExtendToMainPlayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtendToMainPlayer.Size = New System.Drawing.Size(1, 1)
        Me.ExtendToMainPlayer.TabIndex = 1685
        Me.ExtendToMainPlayer.Text = "Extend To the Main Player"
        Me.ToolTip2.SetToolTip(Me.ExtendToMainPlayer, "Visualizar o Ocultar el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor Principal.")
        Me.ExtendToMainPlayer.UseVisualStyleBackColor = False
        '
        'MainFoward
        '
        Me.MainFoward.BackColor = System.Drawing.Color.Silver
        Me.MainFoward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainFoward.Image = My.Resources.Resources.sil003406
        Me.MainFoward.Location = New System.Drawing.Point(711, 41)
        Me.MainFoward.Name = "MainFoward"
        Me.MainFoward.Size = New System.Drawing.Size(26, 26)
        Me.MainFoward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainFoward.TabIndex = 1684
        Me.MainFoward.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainFoward, "Foward a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adelantar a la próxima selección.")
        '
        'MainBackward
        '
        Me.MainBackward.BackColor = System.Drawing.Color.Silver
        Me.MainBackward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainBackward.Image = My.Resources.Resources.sil003405
        Me.MainBackward.Location = New System.Drawing.Point(682, 41)
        Me.MainBackward.Name = "MainBackward"
        Me.MainBackward.Size = New System.Drawing.Size(26, 26)
        Me.MainBackward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainBackward.TabIndex = 1683
        Me.MainBackward.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainBackward, "Go Back a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retroceder una Selección.")
        '
        'MainTrackBar
        '
        Me.MainTrackBar.BackColor = System.Drawing.Color.Silver
        Me.MainTrackBar.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainTrackBar.Location = New System.Drawing.Point(594, 38)
        Me.MainTrackBar.Maximum = 100
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.MainTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainTrackBar.Size = New System.Drawing.Size(45, 37)
        Me.MainTrackBar.TabIndex = 1672
        Me.MainTrackBar.Tag = ""
        Me.MainTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip2.SetToolTip(Me.MainTrackBar, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'MainAddSelect
        '
        Me.MainAddSelect.BackColor = System.Drawing.Color.Silver
        Me.MainAddSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainAddSelect.Image = My.Resources.Resources.application_add
        Me.MainAddSelect.Location = New System.Drawing.Point(641, 41)
        Me.MainAddSelect.Name = "MainAddSelect"
        Me.MainAddSelect.Size = New System.Drawing.Size(17, 17)
        Me.MainAddSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainAddSelect.TabIndex = 1679
        Me.MainAddSelect.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainAddSelect, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'MainRemoveSelect
        '
        Me.MainRemoveSelect.BackColor = System.Drawing.Color.Silver
        Me.MainRemoveSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainRemoveSelect.Image = My.Resources.Resources.application_delete
        Me.MainRemoveSelect.Location = New System.Drawing.Point(661, 50)
        Me.MainRemoveSelect.Name = "MainRemoveSelect"
        Me.MainRemoveSelect.Size = New System.Drawing.Size(15, 17)
        Me.MainRemoveSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainRemoveSelect.TabIndex = 1678
        Me.MainRemoveSelect.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainRemoveSelect, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección.")
        '
        'MainStop
        '
        Me.MainStop.BackColor = System.Drawing.Color.Silver
        Me.MainStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainStop.Image = My.Resources.Resources.sil003408
        Me.MainStop.Location = New System.Drawing.Point(740, 41)
        Me.MainStop.Name = "MainStop"
        Me.MainStop.Size = New System.Drawing.Size(26, 26)
        Me.MainStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainStop.TabIndex = 1677
        Me.MainStop.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainStop, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener Reproductor.")
        '
        'MainPlay
        '
        Me.MainPlay.BackColor = System.Drawing.Color.Silver
        Me.MainPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPlay.Image = My.Resources.Resources.Sil003402
        Me.MainPlay.Location = New System.Drawing.Point(769, 41)
        Me.MainPlay.Name = "MainPlay"
        Me.MainPlay.Size = New System.Drawing.Size(26, 26)
        Me.MainPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPlay.TabIndex = 1676
        Me.MainPlay.TabStop = False
        Me.ToolTip2.SetToolTip(Me.MainPlay, "Start Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha.")
        '
        'MainListRepeat
        '
        Me.MainListRepeat.AutoSize = True
        Me.MainListRepeat.BackColor = System.Drawing.Color.Silver
        Me.MainListRepeat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainListRepeat.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MainListRepeat.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MainListRepeat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.MainListRepeat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainListRepeat.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListRepeat.ForeColor = System.Drawing.Color.Black
        Me.MainListRepeat.Location = New System.Drawing.Point(547, 48)
        Me.MainListRepeat.Name = "MainListRepeat"
        Me.MainListRepeat.Size = New System.Drawing.Size(44, 14)
        Me.MainListRepeat.TabIndex = 1681
        Me.MainListRepeat.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.MainListRepeat, "Repetir Selección.")
        Me.MainListRepeat.UseVisualStyleBackColor = False
        '
        'MainListPause
        '
        Me.MainListPause.AutoSize = True
        Me.MainListPause.BackColor = System.Drawing.Color.Silver
        Me.MainListPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainListPause.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MainListPause.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MainListPause.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.MainListPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainListPause.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListPause.ForeColor = System.Drawing.Color.Black
        Me.MainListPause.Location = New System.Drawing.Point(503, 48)
        Me.MainListPause.Name = "MainListPause"
        Me.MainListPause.Size = New System.Drawing.Size(40, 14)
        Me.MainListPause.TabIndex = 1682
        Me.MainListPause.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.MainListPause, "Pausar.")
        Me.MainListPause.UseVisualStyleBackColor = False
        '
        'MainListBoxQty
        '
        Me.MainListBoxQty.AutoSize = True
        Me.MainListBoxQty.BackColor = System.Drawing.Color.Silver
        Me.MainListBoxQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainListBoxQty.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MainListBoxQty.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListBoxQty.ForeColor = System.Drawing.Color.Black
        Me.MainListBoxQty.Location = New System.Drawing.Point(460, 50)
        Me.MainListBoxQty.Name = "MainListBoxQty"
        Me.MainListBoxQty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainListBoxQty.Size = New System.Drawing.Size(0, 10)
        Me.MainListBoxQty.TabIndex = 1680
        Me.MainListBoxQty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.MainListBoxQty, "Quantity of Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar15
        '
        Me.ProgressBar15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar15.Location = New System.Drawing.Point(125, 31)
        Me.ProgressBar15.MarqueeAnimationSpeed = 1000
        Me.ProgressBar15.Maximum = 1000000
        Me.ProgressBar15.Name = "ProgressBar15"
        Me.ProgressBar15.Size = New System.Drawing.Size(675, 46)
        Me.ProgressBar15.Step = 1
        Me.ProgressBar15.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar15.TabIndex = 1673
        '
        'RmveAllSelGroupBx
        '
        Me.RmveAllSelGroupBx.Controls.Add(Me.RandmMPSelChk)
        Me.RmveAllSelGroupBx.Controls.Add(Me.Label114)
        Me.RmveAllSelGroupBx.Controls.Add(Me.EliminatePlayAll)
        Me.RmveAllSelGroupBx.Location = New System.Drawing.Point(11, 14)
        Me.RmveAllSelGroupBx.Name = "RmveAllSelGroupBx"
        Me.RmveAllSelGroupBx.Size = New System.Drawing.Size(102, 73)
        Me.RmveAllSelGroupBx.TabIndex = 1688
        Me.RmveAllSelGroupBx.TabStop = False
        '
        'RandmMPSelChk
        '
        Me.RandmMPSelChk.AutoSize = True
        Me.RandmMPSelChk.FlatAppearance.BorderSize = 0
        Me.RandmMPSelChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandmMPSelChk.Location = New System.Drawing.Point(10, 39)
        Me.RandmMPSelChk.Name = "RandmMPSelChk"
        Me.RandmMPSelChk.Size = New System.Drawing.Size(84, 30)
        Me.RandmMPSelChk.TabIndex = 2
        Me.RandmMPSelChk.Text = "Play Random" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selections"
        Me.ToolTip2.SetToolTip(Me.RandmMPSelChk, "Activar Selecciones al Azar.")
        Me.RandmMPSelChk.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(24, 12)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(59, 26)
        Me.Label114.TabIndex = 1
        Me.Label114.Text = "Remove all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selections"
        '
        'EliminatePlayAll
        '
        Me.EliminatePlayAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EliminatePlayAll.FlatAppearance.BorderSize = 0
        Me.EliminatePlayAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EliminatePlayAll.Image = My.Resources.Resources.minus
        Me.EliminatePlayAll.Location = New System.Drawing.Point(6, 16)
        Me.EliminatePlayAll.Name = "EliminatePlayAll"
        Me.EliminatePlayAll.Size = New System.Drawing.Size(17, 18)
        Me.EliminatePlayAll.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.EliminatePlayAll, "Remover todas las selecciones.")
        Me.EliminatePlayAll.UseVisualStyleBackColor = True
        '
        'MainLNormal
        '
        Me.MainLNormal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainLNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainLNormal.FlatAppearance.BorderSize = 0
        Me.MainLNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainLNormal.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainLNormal.Image = My.Resources.Resources.arrow_right
        Me.MainLNormal.Location = New System.Drawing.Point(805, 45)
        Me.MainLNormal.Name = "MainLNormal"
        Me.MainLNormal.Size = New System.Drawing.Size(18, 18)
        Me.MainLNormal.TabIndex = 1690
        Me.ToolTip1.SetToolTip(Me.MainLNormal, "Hide Background Picture Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones para las fotog" & _
                "rafías del Trasfondo.")
        Me.MainLNormal.UseVisualStyleBackColor = True
        Me.MainLNormal.Visible = False
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.Black
        Me.TabPage20.Controls.Add(Me.TableLayoutPanel19)
        Me.TabPage20.ForeColor = System.Drawing.Color.White
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(845, 108)
        Me.TabPage20.TabIndex = 3
        Me.TabPage20.Text = "General Options "
        Me.ToolTip1.SetToolTip(Me.TabPage20, "Opciones Generales del Controlador.")
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel19.ColumnCount = 12
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.78862!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.430567!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.430567!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.89522!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78057!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.430567!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.319903!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.897587!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.07333!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.430567!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.766587!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.755906!))
        Me.TableLayoutPanel19.Controls.Add(Me.CloseAllPlayerGrps, 6, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.OpenAllPlayerGrps, 5, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.cmplyerssoff, 6, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.OpenAllPlysApps, 9, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.cmplyersson, 5, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.CloseAllPlysApps, 10, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.StopAllPlayers, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label288, 8, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label291, 8, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.VolumeOffAll, 10, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label289, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label94, 4, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label293, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.ViewShadowOn, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.VolumeAll, 9, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.HideShadowOff, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.PlaySimultaneous, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label294, 4, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label290, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.VolumePlayersOn, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.VolumePlayersOff, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label292, 4, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.TransOn, 5, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.TransOff, 6, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label646, 8, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.ViewAllPlyerLists, 9, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.HideAllPlyLists, 10, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.ViewersCollage, 11, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.PlaylistsCollage, 11, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.PlayersCollage, 7, 1)
        Me.TableLayoutPanel19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(6, 8)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(835, 92)
        Me.TableLayoutPanel19.TabIndex = 0
        '
        'CloseAllPlayerGrps
        '
        Me.CloseAllPlayerGrps.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseAllPlayerGrps.BackColor = System.Drawing.Color.Transparent
        Me.CloseAllPlayerGrps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseAllPlayerGrps.Image = My.Resources.Resources.application
        Me.CloseAllPlayerGrps.Location = New System.Drawing.Point(533, 69)
        Me.CloseAllPlayerGrps.Name = "CloseAllPlayerGrps"
        Me.CloseAllPlayerGrps.Size = New System.Drawing.Size(18, 18)
        Me.CloseAllPlayerGrps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAllPlayerGrps.TabIndex = 1225
        Me.CloseAllPlayerGrps.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseAllPlayerGrps, "Cerrar las Opciones en todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'OpenAllPlayerGrps
        '
        Me.OpenAllPlayerGrps.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OpenAllPlayerGrps.BackColor = System.Drawing.Color.Transparent
        Me.OpenAllPlayerGrps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenAllPlayerGrps.Image = My.Resources.Resources.application_view_tile
        Me.OpenAllPlayerGrps.Location = New System.Drawing.Point(505, 69)
        Me.OpenAllPlayerGrps.Name = "OpenAllPlayerGrps"
        Me.OpenAllPlayerGrps.Size = New System.Drawing.Size(18, 18)
        Me.OpenAllPlayerGrps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenAllPlayerGrps.TabIndex = 1224
        Me.OpenAllPlayerGrps.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OpenAllPlayerGrps, "Abrir las Opciones en todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Reproductores.")
        '
        'cmplyerssoff
        '
        Me.cmplyerssoff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmplyerssoff.BackColor = System.Drawing.Color.Transparent
        Me.cmplyerssoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmplyerssoff.Image = My.Resources.Resources.lightbulb_off
        Me.cmplyerssoff.Location = New System.Drawing.Point(533, 39)
        Me.cmplyerssoff.Name = "cmplyerssoff"
        Me.cmplyerssoff.Size = New System.Drawing.Size(18, 18)
        Me.cmplyerssoff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmplyerssoff.TabIndex = 1239
        Me.cmplyerssoff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.cmplyerssoff, "Ocultar todos los Reproductores.")
        '
        'OpenAllPlysApps
        '
        Me.OpenAllPlysApps.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OpenAllPlysApps.BackColor = System.Drawing.Color.Transparent
        Me.OpenAllPlysApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenAllPlysApps.Image = My.Resources.Resources.power_on
        Me.OpenAllPlysApps.Location = New System.Drawing.Point(768, 39)
        Me.OpenAllPlysApps.Name = "OpenAllPlysApps"
        Me.OpenAllPlysApps.Size = New System.Drawing.Size(18, 18)
        Me.OpenAllPlysApps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenAllPlysApps.TabIndex = 1212
        Me.OpenAllPlysApps.TabStop = False
        Me.ToolTip2.SetToolTip(Me.OpenAllPlysApps, "Ver Todos los listados de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmplyersson
        '
        Me.cmplyersson.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmplyersson.BackColor = System.Drawing.Color.Transparent
        Me.cmplyersson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmplyersson.Image = My.Resources.Resources.lightbulb
        Me.cmplyersson.Location = New System.Drawing.Point(505, 39)
        Me.cmplyersson.Name = "cmplyersson"
        Me.cmplyersson.Size = New System.Drawing.Size(18, 18)
        Me.cmplyersson.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmplyersson.TabIndex = 1258
        Me.cmplyersson.TabStop = False
        Me.ToolTip2.SetToolTip(Me.cmplyersson, "Ver todos los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CloseAllPlysApps
        '
        Me.CloseAllPlysApps.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseAllPlysApps.BackColor = System.Drawing.Color.Transparent
        Me.CloseAllPlysApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseAllPlysApps.Image = My.Resources.Resources.power_off
        Me.CloseAllPlysApps.Location = New System.Drawing.Point(795, 39)
        Me.CloseAllPlysApps.Name = "CloseAllPlysApps"
        Me.CloseAllPlysApps.Size = New System.Drawing.Size(16, 18)
        Me.CloseAllPlysApps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAllPlysApps.TabIndex = 1181
        Me.CloseAllPlysApps.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseAllPlysApps, "Ocultar Todos los listados de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StopAllPlayers
        '
        Me.StopAllPlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StopAllPlayers.BackColor = System.Drawing.Color.Transparent
        Me.StopAllPlayers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopAllPlayers.Image = My.Resources.Resources.control_stop
        Me.StopAllPlayers.Location = New System.Drawing.Point(239, 39)
        Me.StopAllPlayers.Name = "StopAllPlayers"
        Me.StopAllPlayers.Size = New System.Drawing.Size(18, 18)
        Me.StopAllPlayers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopAllPlayers.TabIndex = 1208
        Me.StopAllPlayers.TabStop = False
        Me.ToolTip2.SetToolTip(Me.StopAllPlayers, "Detener todos los Reproductores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simultáneamente.")
        '
        'Label288
        '
        Me.Label288.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label288.Location = New System.Drawing.Point(644, 10)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(115, 13)
        Me.Label288.TabIndex = 1258
        Me.Label288.Text = "Main Controller Border"
        '
        'Label291
        '
        Me.Label291.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label291.Location = New System.Drawing.Point(697, 42)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(62, 13)
        Me.Label291.TabIndex = 1459
        Me.Label291.Text = "Players Lists"
        '
        'VolumeOffAll
        '
        Me.VolumeOffAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeOffAll.BackColor = System.Drawing.Color.Transparent
        Me.VolumeOffAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VolumeOffAll.Image = My.Resources.Resources.power_off
        Me.VolumeOffAll.Location = New System.Drawing.Point(795, 7)
        Me.VolumeOffAll.Name = "VolumeOffAll"
        Me.VolumeOffAll.Size = New System.Drawing.Size(16, 18)
        Me.VolumeOffAll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VolumeOffAll.TabIndex = 1178
        Me.VolumeOffAll.TabStop = False
        Me.ToolTip2.SetToolTip(Me.VolumeOffAll, "Ocultar el Borde del Control Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label289
        '
        Me.Label289.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label289.Location = New System.Drawing.Point(4, 10)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(80, 13)
        Me.Label289.TabIndex = 1462
        Me.Label289.Text = "Shadow Control"
        '
        'Label94
        '
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label94.Location = New System.Drawing.Point(430, 42)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(66, 13)
        Me.Label94.TabIndex = 1242
        Me.Label94.Text = "View Players"
        '
        'Label293
        '
        Me.Label293.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label293.AutoSize = True
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label293.Location = New System.Drawing.Point(4, 42)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(26, 13)
        Me.Label293.TabIndex = 1461
        Me.Label293.Text = "Play"
        '
        'ViewShadowOn
        '
        Me.ViewShadowOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewShadowOn.BackColor = System.Drawing.Color.Transparent
        Me.ViewShadowOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewShadowOn.Image = My.Resources.Resources.power_on
        Me.ViewShadowOn.Location = New System.Drawing.Point(210, 7)
        Me.ViewShadowOn.Name = "ViewShadowOn"
        Me.ViewShadowOn.Size = New System.Drawing.Size(18, 18)
        Me.ViewShadowOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewShadowOn.TabIndex = 1098
        Me.ViewShadowOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewShadowOn, "Ver el Controlador de la Sombra.")
        '
        'VolumeAll
        '
        Me.VolumeAll.Anchor = System.Windows.Forms.AnchorStyles.None
    End Sub

End Class
