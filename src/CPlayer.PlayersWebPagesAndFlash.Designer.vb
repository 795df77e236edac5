Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.ToolTip2.SetToolTip(Me.GotoWebPage, resources.GetString("GotoWebPage.ToolTip"))
        Me.GotoWebPage.UseVisualStyleBackColor = False
        Me.Label286.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Black
        Me.Label286.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label286.Location = New System.Drawing.Point(315, 15)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(153, 13)
        Me.Label286.TabIndex = 1666
        Me.Label286.Text = "Save current address Web Page:"
        Me.ViewHideMainNav.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ViewHideMainNav.AutoSize = True
        Me.ViewHideMainNav.BackColor = System.Drawing.Color.Black
        Me.ViewHideMainNav.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewHideMainNav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHideMainNav.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHideMainNav.ForeColor = System.Drawing.Color.White
        Me.ViewHideMainNav.Location = New System.Drawing.Point(4, 13)
        Me.ViewHideMainNav.Name = "ViewHideMainNav"
        Me.ViewHideMainNav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHideMainNav.Size = New System.Drawing.Size(208, 17)
        Me.ViewHideMainNav.TabIndex = 1470
        Me.ViewHideMainNav.Text = "Main Controller Navigator  [View / Hide]"
        Me.ToolTip2.SetToolTip(Me.ViewHideMainNav, "Visualizar / Ocultar el Navegador Principal.")
        Me.ViewHideMainNav.UseVisualStyleBackColor = False
        Me.Label585.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label585.AutoSize = True
        Me.Label585.BackColor = System.Drawing.Color.Black
        Me.Label585.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.ForeColor = System.Drawing.Color.White
        Me.Label585.Location = New System.Drawing.Point(250, 57)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(37, 13)
        Me.Label585.TabIndex = 1470
        Me.Label585.Text = "http://"
        Me.ScreenBrowserCall.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ScreenBrowserCall.AutoSize = True
        Me.ScreenBrowserCall.BackColor = System.Drawing.Color.Black
        Me.ScreenBrowserCall.FlatAppearance.BorderSize = 0
        Me.ScreenBrowserCall.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ScreenBrowserCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenBrowserCall.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenBrowserCall.ForeColor = System.Drawing.Color.White
        Me.ScreenBrowserCall.Location = New System.Drawing.Point(4, 55)
        Me.ScreenBrowserCall.Name = "ScreenBrowserCall"
        Me.ScreenBrowserCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScreenBrowserCall.Size = New System.Drawing.Size(220, 17)
        Me.ScreenBrowserCall.TabIndex = 1704
        Me.ScreenBrowserCall.Text = "Access the External Screen Web Navigator"
        Me.ToolTip2.SetToolTip(Me.ScreenBrowserCall, "Accesar la Pantalla del Navegador Externo.")
        Me.ScreenBrowserCall.UseVisualStyleBackColor = False
        Me.mainWebNavtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mainWebNavtxt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.mainWebNavtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mainWebNavtxt.ForeColor = System.Drawing.Color.Black
        Me.mainWebNavtxt.Location = New System.Drawing.Point(311, 53)
        Me.mainWebNavtxt.Name = "mainWebNavtxt"
        Me.mainWebNavtxt.Size = New System.Drawing.Size(161, 21)
        Me.mainWebNavtxt.TabIndex = 1665
        Me.mainWebNavtxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.mainWebNavtxt, resources.GetString("mainWebNavtxt.ToolTip"))
        Me.ResetWebnav.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetWebnav.BackColor = System.Drawing.Color.Transparent
        Me.ResetWebnav.BackgroundImage = My.Resources.Resources.hand_point
        Me.ResetWebnav.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetWebnav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetWebnav.FlatAppearance.BorderSize = 0
        Me.ResetWebnav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetWebnav.Location = New System.Drawing.Point(764, 14)
        Me.ResetWebnav.Name = "ResetWebnav"
        Me.ResetWebnav.Size = New System.Drawing.Size(13, 15)
        Me.ResetWebnav.TabIndex = 1673
        Me.ToolTip2.SetToolTip(Me.ResetWebnav, "Resetear la Dirección Guardada del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Navegador.")
        Me.ResetWebnav.UseVisualStyleBackColor = False
        Me.ExtendWebColChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtendWebColChk.AutoSize = True
        Me.ExtendWebColChk.FlatAppearance.BorderSize = 0
        Me.ExtendWebColChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendWebColChk.Location = New System.Drawing.Point(712, 49)
        Me.ExtendWebColChk.Name = "ExtendWebColChk"
        Me.ExtendWebColChk.Size = New System.Drawing.Size(118, 30)
        Me.ExtendWebColChk.TabIndex = 1885
        Me.ExtendWebColChk.Text = "Extend to Collage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Web Navigator"
        Me.ToolTip2.SetToolTip(Me.ExtendWebColChk, "Extender al Colage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Con Navegador.")
        Me.ExtendWebColChk.UseVisualStyleBackColor = True
        Me.TabPage18.BackColor = System.Drawing.Color.Black
        Me.TabPage18.Controls.Add(Me.TableLayoutPanel39)
        Me.TabPage18.ForeColor = System.Drawing.Color.White
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(845, 108)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Players Web Pages"
        Me.ToolTip1.SetToolTip(Me.TabPage18, "Configurar Páginas del Navegador" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de cada Reproductor.")
        Me.TableLayoutPanel39.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel39.ColumnCount = 10
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.90278!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.731445!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.757!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.442446!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.403269!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.19177!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.445!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.75956!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.156001!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.210721!))
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave8, 8, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave7, 8, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave6, 8, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave5, 8, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg8, 7, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg7, 7, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg6, 7, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg5, 7, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label816, 5, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.Label812, 1, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.Label811, 0, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.Label810, 5, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.Label806, 1, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.Label805, 0, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.Label802, 5, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.Label682, 1, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.Label681, 0, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.Label578, 5, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label34, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg1, 2, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg2, 2, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg3, 2, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.PlayerWebPg4, 2, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.Label76, 6, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label284, 6, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.Label793, 6, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.Label797, 6, 3)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave1, 3, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave2, 3, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave3, 3, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.WebSelSave4, 3, 3)
        Me.TableLayoutPanel39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(3, 1)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 4
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(840, 106)
        Me.TableLayoutPanel39.TabIndex = 0
        Me.WebSelSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave8.FlatAppearance.BorderSize = 0
        Me.WebSelSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave8.Image = My.Resources.Resources.page_save
        Me.WebSelSave8.Location = New System.Drawing.Point(788, 86)
        Me.WebSelSave8.Name = "WebSelSave8"
        Me.WebSelSave8.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave8.TabIndex = 52
        Me.ToolTip2.SetToolTip(Me.WebSelSave8, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave8.UseVisualStyleBackColor = True
        Me.WebSelSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave7.FlatAppearance.BorderSize = 0
        Me.WebSelSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave7.Image = My.Resources.Resources.page_save
        Me.WebSelSave7.Location = New System.Drawing.Point(788, 59)
        Me.WebSelSave7.Name = "WebSelSave7"
        Me.WebSelSave7.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave7.TabIndex = 50
        Me.ToolTip2.SetToolTip(Me.WebSelSave7, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave7.UseVisualStyleBackColor = True
        Me.WebSelSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave6.FlatAppearance.BorderSize = 0
        Me.WebSelSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave6.Image = My.Resources.Resources.page_save
        Me.WebSelSave6.Location = New System.Drawing.Point(788, 33)
        Me.WebSelSave6.Name = "WebSelSave6"
        Me.WebSelSave6.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave6.TabIndex = 48
        Me.ToolTip2.SetToolTip(Me.WebSelSave6, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave6.UseVisualStyleBackColor = True
        Me.WebSelSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave5.FlatAppearance.BorderSize = 0
        Me.WebSelSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave5.Image = My.Resources.Resources.page_save
        Me.WebSelSave5.Location = New System.Drawing.Point(788, 7)
        Me.WebSelSave5.Name = "WebSelSave5"
        Me.WebSelSave5.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave5.TabIndex = 46
        Me.ToolTip2.SetToolTip(Me.WebSelSave5, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave5.UseVisualStyleBackColor = True
        Me.PlayerWebPg8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg8.Location = New System.Drawing.Point(628, 82)
        Me.PlayerWebPg8.Name = "PlayerWebPg8"
        Me.PlayerWebPg8.Size = New System.Drawing.Size(141, 21)
        Me.PlayerWebPg8.TabIndex = 45
        Me.PlayerWebPg8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg8, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerWebPg7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg7.Location = New System.Drawing.Point(628, 56)
        Me.PlayerWebPg7.Name = "PlayerWebPg7"
        Me.PlayerWebPg7.Size = New System.Drawing.Size(141, 21)
        Me.PlayerWebPg7.TabIndex = 42
        Me.PlayerWebPg7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg7, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerWebPg6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg6.Location = New System.Drawing.Point(628, 30)
        Me.PlayerWebPg6.Name = "PlayerWebPg6"
        Me.PlayerWebPg6.Size = New System.Drawing.Size(141, 21)
        Me.PlayerWebPg6.TabIndex = 39
        Me.PlayerWebPg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg6, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerWebPg5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg5.Location = New System.Drawing.Point(628, 4)
        Me.PlayerWebPg5.Name = "PlayerWebPg5"
        Me.PlayerWebPg5.Size = New System.Drawing.Size(141, 21)
        Me.PlayerWebPg5.TabIndex = 36
        Me.PlayerWebPg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg5, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label816.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label816.AutoSize = True
        Me.Label816.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label816.Location = New System.Drawing.Point(468, 85)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(45, 13)
        Me.Label816.TabIndex = 23
        Me.Label816.Text = "Player 8"
        Me.ToolTip1.SetToolTip(Me.Label816, "Reproductor 8.")
        Me.Label812.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(159, 85)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(37, 13)
        Me.Label812.TabIndex = 19
        Me.Label812.Text = "http://"
        Me.Label811.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label811.AutoSize = True
        Me.Label811.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label811.Location = New System.Drawing.Point(52, 85)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(45, 13)
        Me.Label811.TabIndex = 18
        Me.Label811.Text = "Player 4"
        Me.ToolTip1.SetToolTip(Me.Label811, "Reproductor 4.")
        Me.Label810.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label810.AutoSize = True
        Me.Label810.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label810.Location = New System.Drawing.Point(468, 59)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(45, 13)
        Me.Label810.TabIndex = 17
        Me.Label810.Text = "Player 7"
        Me.ToolTip1.SetToolTip(Me.Label810, "Reproductor 7.")
        Me.Label806.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label806.AutoSize = True
        Me.Label806.Location = New System.Drawing.Point(159, 59)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(37, 13)
        Me.Label806.TabIndex = 13
        Me.Label806.Text = "http://"
        Me.Label805.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label805.AutoSize = True
        Me.Label805.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.Location = New System.Drawing.Point(52, 59)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(45, 13)
        Me.Label805.TabIndex = 12
        Me.Label805.Text = "Player 3"
        Me.ToolTip1.SetToolTip(Me.Label805, "Reproductor 3.")
        Me.Label802.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label802.AutoSize = True
        Me.Label802.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label802.Location = New System.Drawing.Point(468, 33)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(45, 13)
        Me.Label802.TabIndex = 11
        Me.Label802.Text = "Player 6"
        Me.ToolTip1.SetToolTip(Me.Label802, "Reproductor 6.")
        Me.Label682.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label682.AutoSize = True
        Me.Label682.Location = New System.Drawing.Point(159, 33)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(37, 13)
        Me.Label682.TabIndex = 7
        Me.Label682.Text = "http://"
        Me.Label681.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label681.AutoSize = True
        Me.Label681.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.Location = New System.Drawing.Point(52, 33)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(45, 13)
        Me.Label681.TabIndex = 6
        Me.Label681.Text = "Player 2"
        Me.ToolTip1.SetToolTip(Me.Label681, "Reproductor 2.")
        Me.Label578.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(468, 7)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(45, 13)
        Me.Label578.TabIndex = 5
        Me.Label578.Text = "Player 5"
        Me.ToolTip1.SetToolTip(Me.Label578, "Reproductor 5.")
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(159, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "http://"
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(52, 7)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Player 1"
        Me.ToolTip1.SetToolTip(Me.Label31, "Reproductor 1.")
        Me.PlayerWebPg1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PlayerWebPg1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg1.Location = New System.Drawing.Point(209, 4)
        Me.PlayerWebPg1.Name = "PlayerWebPg1"
        Me.PlayerWebPg1.Size = New System.Drawing.Size(132, 21)
        Me.PlayerWebPg1.TabIndex = 24
        Me.PlayerWebPg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg1, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí.")
        Me.PlayerWebPg2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg2.Location = New System.Drawing.Point(209, 30)
        Me.PlayerWebPg2.Name = "PlayerWebPg2"
        Me.PlayerWebPg2.Size = New System.Drawing.Size(132, 21)
        Me.PlayerWebPg2.TabIndex = 25
        Me.PlayerWebPg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg2, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerWebPg3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg3.Location = New System.Drawing.Point(209, 56)
        Me.PlayerWebPg3.Name = "PlayerWebPg3"
        Me.PlayerWebPg3.Size = New System.Drawing.Size(132, 21)
        Me.PlayerWebPg3.TabIndex = 26
        Me.PlayerWebPg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg3, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayerWebPg4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerWebPg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerWebPg4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerWebPg4.Location = New System.Drawing.Point(209, 82)
        Me.PlayerWebPg4.Name = "PlayerWebPg4"
        Me.PlayerWebPg4.Size = New System.Drawing.Size(132, 21)
        Me.PlayerWebPg4.TabIndex = 27
        Me.PlayerWebPg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.PlayerWebPg4, "Enter Web Address Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Dirección del Navegador Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(579, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(37, 13)
        Me.Label76.TabIndex = 28
        Me.Label76.Text = "http://"
        Me.Label284.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(579, 33)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(37, 13)
        Me.Label284.TabIndex = 29
        Me.Label284.Text = "http://"
        Me.Label793.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label793.AutoSize = True
        Me.Label793.Location = New System.Drawing.Point(579, 59)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(37, 13)
        Me.Label793.TabIndex = 30
        Me.Label793.Text = "http://"
        Me.Label797.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label797.AutoSize = True
        Me.Label797.Location = New System.Drawing.Point(579, 85)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(37, 13)
        Me.Label797.TabIndex = 31
        Me.Label797.Text = "http://"
        Me.WebSelSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave1.FlatAppearance.BorderSize = 0
        Me.WebSelSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave1.Image = My.Resources.Resources.page_save
        Me.WebSelSave1.Location = New System.Drawing.Point(361, 7)
        Me.WebSelSave1.Name = "WebSelSave1"
        Me.WebSelSave1.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave1.TabIndex = 32
        Me.ToolTip2.SetToolTip(Me.WebSelSave1, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave1.UseVisualStyleBackColor = True
        Me.WebSelSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave2.FlatAppearance.BorderSize = 0
        Me.WebSelSave2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave2.Image = My.Resources.Resources.page_save
        Me.WebSelSave2.Location = New System.Drawing.Point(361, 33)
        Me.WebSelSave2.Name = "WebSelSave2"
        Me.WebSelSave2.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave2.TabIndex = 33
        Me.ToolTip2.SetToolTip(Me.WebSelSave2, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave2.UseVisualStyleBackColor = True
        Me.WebSelSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave3.FlatAppearance.BorderSize = 0
        Me.WebSelSave3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave3.Image = My.Resources.Resources.page_save
        Me.WebSelSave3.Location = New System.Drawing.Point(361, 59)
        Me.WebSelSave3.Name = "WebSelSave3"
        Me.WebSelSave3.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave3.TabIndex = 34
        Me.ToolTip2.SetToolTip(Me.WebSelSave3, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave3.UseVisualStyleBackColor = True
        Me.WebSelSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebSelSave4.FlatAppearance.BorderSize = 0
        Me.WebSelSave4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSelSave4.Image = My.Resources.Resources.page_save
        Me.WebSelSave4.Location = New System.Drawing.Point(361, 86)
        Me.WebSelSave4.Name = "WebSelSave4"
        Me.WebSelSave4.Size = New System.Drawing.Size(12, 12)
        Me.WebSelSave4.TabIndex = 35
        Me.ToolTip2.SetToolTip(Me.WebSelSave4, "Goto and Save Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir y Guard" & _
                "ar esta Dirección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Navegador.")
        Me.WebSelSave4.UseVisualStyleBackColor = True
        Me.TabPage31.BackColor = System.Drawing.Color.Black
        Me.TabPage31.Controls.Add(Me.TableLayoutPanel25)
        Me.TabPage31.ForeColor = System.Drawing.Color.White
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(845, 108)
        Me.TabPage31.TabIndex = 5
        Me.TabPage31.Text = "Flash Objects"
        Me.ToolTip1.SetToolTip(Me.TabPage31, "Configurar Objetos Flash.")
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel25.ColumnCount = 8
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.37881!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.3772!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.54113!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0281!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.675909!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.459685!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.53918!))
        Me.TableLayoutPanel25.Controls.Add(Me.FlashTimeActivate, 2, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.flshMonActivteChk, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.flshActivteChk, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.FlashListBox, 3, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.FlshTiming, 7, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.swfAddbtn, 5, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.FlsQty, 4, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label660, 7, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label691, 3, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label832, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label876, 4, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label877, 5, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label878, 6, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.flshEliminatebtn, 6, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label1227, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label1228, 1, 0)
        Me.TableLayoutPanel25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(4, 15)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(837, 78)
        Me.TableLayoutPanel25.TabIndex = 1
        Me.FlashTimeActivate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FlashTimeActivate.AutoSize = True
        Me.FlashTimeActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlashTimeActivate.Location = New System.Drawing.Point(233, 38)
        Me.FlashTimeActivate.Name = "FlashTimeActivate"
        Me.FlashTimeActivate.Size = New System.Drawing.Size(61, 30)
        Me.FlashTimeActivate.TabIndex = 17
        Me.FlashTimeActivate.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Timing"
        Me.ToolTip2.SetToolTip(Me.FlashTimeActivate, "Activar Sincronización de Tiempo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Uso de Objetos Flash.")
        Me.FlashTimeActivate.UseVisualStyleBackColor = True
        Me.flshMonActivteChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flshMonActivteChk.AutoSize = True
        Me.flshMonActivteChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.flshMonActivteChk.Location = New System.Drawing.Point(119, 38)
        Me.flshMonActivteChk.Name = "flshMonActivteChk"
        Me.flshMonActivteChk.Size = New System.Drawing.Size(96, 30)
        Me.flshMonActivteChk.TabIndex = 14
        Me.flshMonActivteChk.Text = "Extend to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "External Screen"
        Me.ToolTip2.SetToolTip(Me.flshMonActivteChk, "Activar el Uso de Objetos Flash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el Monitor Externo.")
        Me.flshMonActivteChk.UseVisualStyleBackColor = True
        Me.flshActivteChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flshActivteChk.AutoSize = True
        Me.flshActivteChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.flshActivteChk.Location = New System.Drawing.Point(13, 38)
        Me.flshActivteChk.Name = "flshActivteChk"
        Me.flshActivteChk.Size = New System.Drawing.Size(86, 30)
        Me.flshActivteChk.TabIndex = 0
        Me.flshActivteChk.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flash Objects"
        Me.ToolTip2.SetToolTip(Me.flshActivteChk, "Activar el Uso de Objetos Flash.")
        Me.flshActivteChk.UseVisualStyleBackColor = True
        Me.FlashListBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FlashListBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FlashListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlashListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlashListBox.FormattingEnabled = True
        Me.FlashListBox.Location = New System.Drawing.Point(308, 33)
        Me.FlashListBox.Name = "FlashListBox"
        Me.FlashListBox.Size = New System.Drawing.Size(263, 41)
        Me.FlashListBox.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.FlashListBox, "Listado de Archivos Flash.")
        Me.FlshTiming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FlshTiming.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.FlshTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlshTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlshTiming.Location = New System.Drawing.Point(775, 43)
        Me.FlshTiming.MaxLength = 4
        Me.FlshTiming.Name = "FlshTiming"
        Me.FlshTiming.Size = New System.Drawing.Size(39, 20)
        Me.FlshTiming.TabIndex = 3
        Me.FlshTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.FlshTiming, "Entrar Sequencia del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo Aquí.")
        Me.swfAddbtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.swfAddbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.swfAddbtn.FlatAppearance.BorderSize = 0
        Me.swfAddbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.swfAddbtn.Image = My.Resources.Resources.add
        Me.swfAddbtn.Location = New System.Drawing.Point(654, 44)
        Me.swfAddbtn.Name = "swfAddbtn"
        Me.swfAddbtn.Size = New System.Drawing.Size(18, 18)
        Me.swfAddbtn.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.swfAddbtn, "Añadir Selecciones.")
        Me.swfAddbtn.UseVisualStyleBackColor = True
        Me.FlsQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FlsQty.AutoSize = True
        Me.FlsQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlsQty.Location = New System.Drawing.Point(598, 47)
        Me.FlsQty.Name = "FlsQty"
        Me.FlsQty.Size = New System.Drawing.Size(13, 13)
        Me.FlsQty.TabIndex = 6
        Me.FlsQty.Text = "0"
        Me.ToolTip2.SetToolTip(Me.FlsQty, "Flash Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de" & _
                " Selecciones de Flash.")
        Me.Label660.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label660.AutoSize = True
        Me.Label660.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.Location = New System.Drawing.Point(775, 8)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(38, 13)
        Me.Label660.TabIndex = 7
        Me.Label660.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label691.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label691.AutoSize = True
        Me.Label691.Location = New System.Drawing.Point(399, 8)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(80, 13)
        Me.Label691.TabIndex = 8
        Me.Label691.Text = "Flash Items List"
        Me.Label832.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(232, 8)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(63, 13)
        Me.Label832.TabIndex = 9
        Me.Label832.Text = "With Timing"
        Me.Label876.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label876.AutoSize = True
        Me.Label876.Location = New System.Drawing.Point(581, 8)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(47, 13)
        Me.Label876.TabIndex = 10
        Me.Label876.Text = "Quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label877.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label877.AutoSize = True
        Me.Label877.Location = New System.Drawing.Point(651, 8)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(25, 13)
        Me.Label877.TabIndex = 11
        Me.Label877.Text = "Add" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.Label878.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label878.AutoSize = True
        Me.Label878.Location = New System.Drawing.Point(700, 8)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(45, 13)
        Me.Label878.TabIndex = 12
        Me.Label878.Text = "Remove"
        Me.flshEliminatebtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flshEliminatebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.flshEliminatebtn.FlatAppearance.BorderSize = 0
        Me.flshEliminatebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.flshEliminatebtn.Image = My.Resources.Resources.minus
        Me.flshEliminatebtn.Location = New System.Drawing.Point(713, 44)
        Me.flshEliminatebtn.Name = "flshEliminatebtn"
        Me.flshEliminatebtn.Size = New System.Drawing.Size(18, 18)
        Me.flshEliminatebtn.TabIndex = 13
        Me.ToolTip2.SetToolTip(Me.flshEliminatebtn, "Remove Selección.")
        Me.flshEliminatebtn.UseVisualStyleBackColor = True
        Me.Label1227.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1227.AutoSize = True
        Me.Label1227.Location = New System.Drawing.Point(8, 8)
        Me.Label1227.Name = "Label1227"
        Me.Label1227.Size = New System.Drawing.Size(96, 13)
        Me.Label1227.TabIndex = 15
        Me.Label1227.Text = "Flash on Controller"
        Me.Label1228.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1228.AutoSize = True
        Me.Label1228.Location = New System.Drawing.Point(117, 8)
        Me.Label1228.Name = "Label1228"
        Me.Label1228.Size = New System.Drawing.Size(99, 13)
        Me.Label1228.TabIndex = 16
        Me.Label1228.Text = "Flash on Ext. Screen"
        Me.ToolTip2.SetToolTip(Me.Label1228, "Flash en el Monitor.")
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Controls.Add(Me.TabPage47)
        Me.TabControl3.Controls.Add(Me.TabPage59)
        Me.TabControl3.Controls.Add(Me.TabPage60)
        Me.TabControl3.Controls.Add(Me.TabPage64)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage49)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage48)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl3.Location = New System.Drawing.Point(8, 55)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(853, 111)
        Me.TabControl3.TabIndex = 1583
        Me.ToolTip1.SetToolTip(Me.TabControl3, "Configuraciones Generales I.")
        Me.TabPage23.BackColor = System.Drawing.Color.Black
        Me.TabPage23.Controls.Add(Me.TableLayoutPanel46)
        Me.TabPage23.Controls.Add(Me.TableLayoutPanel23)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(845, 85)
        Me.TabPage23.TabIndex = 4
        Me.TabPage23.Text = "Main Monitor Screen / Controller Configurations"
        Me.ToolTip1.SetToolTip(Me.TabPage23, "Configuraciones Monitor Principal y Externo.")
        Me.TableLayoutPanel46.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel46.ColumnCount = 12
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.54015!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.327718!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.446565!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.87664!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.400688!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.283424!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.72861!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.635219!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.517954!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.42841!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.635219!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.179397!))
        Me.TableLayoutPanel46.Controls.Add(Me.Label50, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.TransContrl1, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.TransContrl2, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label604, 3, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ElimExtBorder1, 4, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ElimExtBorder2, 5, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label606, 9, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ChngeBorderStyle2, 10, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ChngeBorderStyle1, 11, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label607, 6, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.MaxzeExtScrn, 7, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.MinmzeExtScrn, 8, 0)
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(4, 44)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(837, 34)
        Me.TableLayoutPanel46.TabIndex = 2
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(4, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(145, 13)
        Me.Label50.TabIndex = 1688
        Me.Label50.Text = "External Screen Transparency"
        Me.TransContrl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransContrl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransContrl1.FlatAppearance.BorderSize = 0
        Me.TransContrl1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransContrl1.Image = My.Resources.Resources.power_on
        Me.TransContrl1.Location = New System.Drawing.Point(158, 8)
        Me.TransContrl1.Name = "TransContrl1"
        Me.TransContrl1.Size = New System.Drawing.Size(18, 18)
        Me.TransContrl1.TabIndex = 1924
        Me.ToolTip2.SetToolTip(Me.TransContrl1, "Activar Transparencia en Monitor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TransContrl1.UseVisualStyleBackColor = True
        Me.TransContrl2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransContrl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransContrl2.FlatAppearance.BorderSize = 0
        Me.TransContrl2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransContrl2.Image = My.Resources.Resources.power_off
        Me.TransContrl2.Location = New System.Drawing.Point(187, 8)
        Me.TransContrl2.Name = "TransContrl2"
        Me.TransContrl2.Size = New System.Drawing.Size(17, 18)
        Me.TransContrl2.TabIndex = 1688
        Me.ToolTip2.SetToolTip(Me.TransContrl2, "Desactivar Transparencia en Monitor Externo.")
        Me.TransContrl2.UseVisualStyleBackColor = True
    End Sub

End Class
