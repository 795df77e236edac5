Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        PlayerScrn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PlayerScrn5.Location = New System.Drawing.Point(443, 127)
        PlayerScrn5.MaxLength = 6
        PlayerScrn5.Name = "PlayerScrn5"
        PlayerScrn5.Size = New System.Drawing.Size(45, 20)
        PlayerScrn5.TabIndex = 1778
        PlayerScrn5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ToolTip2.SetToolTip(Me.PlayerScrn5, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn4
        '
        Me.PlayerScrn4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn4.Location = New System.Drawing.Point(360, 127)
        Me.PlayerScrn4.MaxLength = 6
        Me.PlayerScrn4.Name = "PlayerScrn4"
        Me.PlayerScrn4.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn4.TabIndex = 1777
        Me.PlayerScrn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ToolTip2.SetToolTip(Me.PlayerScrn4, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn3
        '
        Me.PlayerScrn3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn3.Location = New System.Drawing.Point(277, 127)
        Me.PlayerScrn3.MaxLength = 6
        Me.PlayerScrn3.Name = "PlayerScrn3"
        Me.PlayerScrn3.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn3.TabIndex = 1776
        Me.PlayerScrn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ToolTip2.SetToolTip(Me.PlayerScrn3, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PlayerScrn1
        '
        Me.PlayerScrn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerScrn1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PlayerScrn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayerScrn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerScrn1.Location = New System.Drawing.Point(111, 127)
        Me.PlayerScrn1.MaxLength = 6
        Me.PlayerScrn1.Name = "PlayerScrn1"
        Me.PlayerScrn1.Size = New System.Drawing.Size(45, 20)
        Me.PlayerScrn1.TabIndex = 1774
        Me.PlayerScrn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ToolTip2.SetToolTip(Me.PlayerScrn1, "Entrar el tiempo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la sequencia.")
        '
        'MovingScrnPActiv
        '
        Me.MovingScrnPActiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MovingScrnPActiv.AutoSize = True
        Me.MovingScrnPActiv.BackColor = System.Drawing.Color.Black
        Me.MovingScrnPActiv.FlatAppearance.BorderSize = 0
        Me.MovingScrnPActiv.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MovingScrnPActiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MovingScrnPActiv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingScrnPActiv.ForeColor = System.Drawing.Color.White
        Me.MovingScrnPActiv.Location = New System.Drawing.Point(790, 132)
        Me.MovingScrnPActiv.Name = "MovingScrnPActiv"
        Me.MovingScrnPActiv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MovingScrnPActiv.Size = New System.Drawing.Size(12, 11)
        Me.MovingScrnPActiv.TabIndex = 1776
        ToolTip2.SetToolTip(Me.MovingScrnPActiv, "Select and activate all Players movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sel" & _
                "eccionar y Activar Movimiento de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todos los Reproductores .")
        Me.MovingScrnPActiv.UseVisualStyleBackColor = False
        '
        'SelectAllpMoving
        '
        Me.SelectAllpMoving.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectAllpMoving.AutoSize = True
        Me.SelectAllpMoving.BackColor = System.Drawing.Color.Black
        Me.SelectAllpMoving.FlatAppearance.BorderSize = 0
        Me.SelectAllpMoving.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.SelectAllpMoving.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectAllpMoving.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllpMoving.ForeColor = System.Drawing.Color.White
        Me.SelectAllpMoving.Location = New System.Drawing.Point(790, 100)
        Me.SelectAllpMoving.Name = "SelectAllpMoving"
        Me.SelectAllpMoving.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectAllpMoving.Size = New System.Drawing.Size(12, 11)
        Me.SelectAllpMoving.TabIndex = 1701
        ToolTip2.SetToolTip(Me.SelectAllpMoving, "Seleccionar todos los Reproductores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para Movimiento.")
        Me.SelectAllpMoving.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(845, 163)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Players Video Screen Locations/ Players,  Playlists, Video Screens Movement Optio" & _
    "ns"
        ToolTip1.SetToolTip(Me.TabPage6, "Localizaciones y Movimiento de los Reproductores.")
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 15
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23106!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.324799!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.324799!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.115528!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.115528!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23106!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.324799!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.324799!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.115528!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.115528!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.292064!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.978526!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.292064!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.978526!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.235415!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label57, 12, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label56, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label44, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW1, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce1, 10, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce3, 10, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce4, 10, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce2, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH3, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH2, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerlocSave1, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave2, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW3, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo3, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave3, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW4, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW5, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH4, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH5, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk6, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW6, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH6, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo4, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave4, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo5, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave5, 9, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo6, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave6, 9, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk7, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk8, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH7, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW8, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerH8, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo7, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave7, 9, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerlocSave8, 9, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.playerW7, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce5, 12, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label45, 13, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce6, 12, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce7, 12, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.playerbounce8, 12, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label55, 14, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT1, 11, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT2, 11, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT4, 11, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT5, 13, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT6, 13, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT7, 13, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT8, 13, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label482, 13, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.SelectAllmPlayers, 12, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerTimActv, 14, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerT3, 11, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Playerchk5, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PlayerLocGo8, 8, 4)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(837, 155)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label57.Location = New System.Drawing.Point(668, 6)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(59, 13)
        Me.Label57.TabIndex = 1649
        Me.Label57.Text = "Movement"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label56.Location = New System.Drawing.Point(619, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.TabIndex = 1608
        Me.Label56.Text = "Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label44.Location = New System.Drawing.Point(507, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 13)
        Me.Label44.TabIndex = 1653
        Me.Label44.Text = "Reset"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label25.Location = New System.Drawing.Point(470, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 1653
        Me.Label25.Text = "Loc"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label4.Location = New System.Drawing.Point(8, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 1646
        Me.Label4.Text = "Video Screen"
        '
        'playerW2
        '
        Me.playerW2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW2.Location = New System.Drawing.Point(91, 56)
        Me.playerW2.MaxLength = 4
        Me.playerW2.Name = "playerW2"
        Me.playerW2.Size = New System.Drawing.Size(39, 18)
        Me.playerW2.TabIndex = 1599
        Me.playerW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerW1
        '
        Me.playerW1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW1.Location = New System.Drawing.Point(91, 29)
        Me.playerW1.MaxLength = 4
        Me.playerW1.Name = "playerW1"
        Me.playerW1.Size = New System.Drawing.Size(39, 18)
        Me.playerW1.TabIndex = 1595
        Me.playerW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerbounce1
        '
        Me.playerbounce1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce1.AutoSize = True
        Me.playerbounce1.BackColor = System.Drawing.Color.Black
        Me.playerbounce1.FlatAppearance.BorderSize = 0
        Me.playerbounce1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce1.ForeColor = System.Drawing.Color.White
        Me.playerbounce1.Location = New System.Drawing.Point(564, 29)
        Me.playerbounce1.Name = "playerbounce1"
        Me.playerbounce1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce1.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce1.TabIndex = 1659
        Me.playerbounce1.Text = "1"
        ToolTip2.SetToolTip(Me.playerbounce1, "Select Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 1.")
        Me.playerbounce1.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label26.Location = New System.Drawing.Point(427, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 13)
        Me.Label26.TabIndex = 1613
        Me.Label26.Text = "Y:"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label27.Location = New System.Drawing.Point(374, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 13)
        Me.Label27.TabIndex = 1610
        Me.Label27.Text = "X:"
        '
        'playerbounce3
        '
        Me.playerbounce3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce3.AutoSize = True
        Me.playerbounce3.BackColor = System.Drawing.Color.Black
        Me.playerbounce3.Enabled = False
        Me.playerbounce3.FlatAppearance.BorderSize = 0
        Me.playerbounce3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce3.ForeColor = System.Drawing.Color.White
        Me.playerbounce3.Location = New System.Drawing.Point(564, 83)
        Me.playerbounce3.Name = "playerbounce3"
        Me.playerbounce3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce3.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce3.TabIndex = 1662
        Me.playerbounce3.Text = "3"
        ToolTip2.SetToolTip(Me.playerbounce3, "Select Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce3.UseVisualStyleBackColor = False
        '
        'playerbounce4
        '
        Me.playerbounce4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce4.AutoSize = True
        Me.playerbounce4.BackColor = System.Drawing.Color.Black
        Me.playerbounce4.Enabled = False
        Me.playerbounce4.FlatAppearance.BorderSize = 0
        Me.playerbounce4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce4.ForeColor = System.Drawing.Color.White
        Me.playerbounce4.Location = New System.Drawing.Point(564, 110)
        Me.playerbounce4.Name = "playerbounce4"
        Me.playerbounce4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce4.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce4.TabIndex = 1663
        Me.playerbounce4.Text = "4"
        ToolTip2.SetToolTip(Me.playerbounce4, "Select Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce4.UseVisualStyleBackColor = False
        '
        'playerbounce2
        '
        Me.playerbounce2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerbounce2.AutoSize = True
        Me.playerbounce2.BackColor = System.Drawing.Color.Black
        Me.playerbounce2.Enabled = False
        Me.playerbounce2.FlatAppearance.BorderSize = 0
        Me.playerbounce2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.playerbounce2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerbounce2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerbounce2.ForeColor = System.Drawing.Color.White
        Me.playerbounce2.Location = New System.Drawing.Point(564, 56)
        Me.playerbounce2.Name = "playerbounce2"
        Me.playerbounce2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.playerbounce2.Size = New System.Drawing.Size(29, 17)
        Me.playerbounce2.TabIndex = 1661
        Me.playerbounce2.Text = "2"
        ToolTip2.SetToolTip(Me.playerbounce2, "Select Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.playerbounce2.UseVisualStyleBackColor = False
        '
        'playerH3
        '
        Me.playerH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH3.Location = New System.Drawing.Point(143, 83)
        Me.playerH3.MaxLength = 4
        Me.playerH3.Name = "playerH3"
        Me.playerH3.Size = New System.Drawing.Size(39, 18)
        Me.playerH3.TabIndex = 1604
        Me.playerH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH2
        '
        Me.playerH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH2.Location = New System.Drawing.Point(143, 56)
        Me.playerH2.MaxLength = 4
        Me.playerH2.Name = "playerH2"
        Me.playerH2.Size = New System.Drawing.Size(39, 18)
        Me.playerH2.TabIndex = 1600
        Me.playerH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH1
        '
        Me.playerH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH1.Location = New System.Drawing.Point(143, 29)
        Me.playerH1.MaxLength = 4
        Me.playerH1.Name = "playerH1"
        Me.playerH1.Size = New System.Drawing.Size(39, 18)
        Me.playerH1.TabIndex = 1596
        Me.playerH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Playerchk2
        '
        Me.Playerchk2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk2.AutoSize = True
        Me.Playerchk2.BackColor = System.Drawing.Color.Black
        Me.Playerchk2.Enabled = False
        Me.Playerchk2.FlatAppearance.BorderSize = 0
        Me.Playerchk2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk2.ForeColor = System.Drawing.Color.White
        Me.Playerchk2.Location = New System.Drawing.Point(28, 56)
        Me.Playerchk2.Name = "Playerchk2"
        Me.Playerchk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk2.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk2.TabIndex = 1470
        Me.Playerchk2.Text = "2"
        Me.Playerchk2.UseVisualStyleBackColor = False
        '
        'Playerchk
        '
        Me.Playerchk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk.AutoSize = True
        Me.Playerchk.BackColor = System.Drawing.Color.Black
        Me.Playerchk.FlatAppearance.BorderSize = 0
        Me.Playerchk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Playerchk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk.ForeColor = System.Drawing.Color.White
        Me.Playerchk.Location = New System.Drawing.Point(28, 29)
        Me.Playerchk.Name = "Playerchk"
        Me.Playerchk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk.TabIndex = 1588
        Me.Playerchk.Text = "1"
        Me.Playerchk.UseVisualStyleBackColor = False
        '
        'Playerchk3
        '
        Me.Playerchk3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk3.AutoSize = True
        Me.Playerchk3.BackColor = System.Drawing.Color.Black
        Me.Playerchk3.Enabled = False
        Me.Playerchk3.FlatAppearance.BorderSize = 0
        Me.Playerchk3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk3.ForeColor = System.Drawing.Color.White
        Me.Playerchk3.Location = New System.Drawing.Point(28, 83)
        Me.Playerchk3.Name = "Playerchk3"
        Me.Playerchk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk3.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk3.TabIndex = 1589
        Me.Playerchk3.Text = "3"
        Me.Playerchk3.UseVisualStyleBackColor = False
        '
        'PlayerLocGo
        '
        Me.PlayerLocGo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo.Location = New System.Drawing.Point(203, 32)
        Me.PlayerLocGo.Name = "PlayerLocGo"
        Me.PlayerLocGo.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo.TabIndex = 1627
        Me.PlayerLocGo.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'PlayerlocSave1
        '
        Me.PlayerlocSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerlocSave1.BackColor = System.Drawing.Color.Black
        Me.PlayerlocSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerlocSave1.Image = My.Resources.Resources.hand_point
        Me.PlayerlocSave1.Location = New System.Drawing.Point(245, 32)
        Me.PlayerlocSave1.Name = "PlayerlocSave1"
        Me.PlayerlocSave1.Size = New System.Drawing.Size(12, 12)
        Me.PlayerlocSave1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerlocSave1.TabIndex = 1636
        Me.PlayerlocSave1.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerlocSave1, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'playerlocSave2
        '
        Me.playerlocSave2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave2.BackColor = System.Drawing.Color.Black
        Me.playerlocSave2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave2.Image = My.Resources.Resources.hand_point
        Me.playerlocSave2.Location = New System.Drawing.Point(245, 59)
        Me.playerlocSave2.Name = "playerlocSave2"
        Me.playerlocSave2.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave2.TabIndex = 1637
        Me.playerlocSave2.TabStop = False
        ToolTip2.SetToolTip(Me.playerlocSave2, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'playerW3
        '
        Me.playerW3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW3.Location = New System.Drawing.Point(91, 83)
        Me.playerW3.MaxLength = 4
        Me.playerW3.Name = "playerW3"
        Me.playerW3.Size = New System.Drawing.Size(39, 18)
        Me.playerW3.TabIndex = 1603
        Me.playerW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PlayerLocGo3
        '
        Me.PlayerLocGo3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo3.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo3.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo3.Location = New System.Drawing.Point(203, 86)
        Me.PlayerLocGo3.Name = "PlayerLocGo3"
        Me.PlayerLocGo3.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo3.TabIndex = 1630
        Me.PlayerLocGo3.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo3, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'PlayerLocGo2
        '
        Me.PlayerLocGo2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo2.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo2.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo2.Location = New System.Drawing.Point(203, 59)
        Me.PlayerLocGo2.Name = "PlayerLocGo2"
        Me.PlayerLocGo2.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo2.TabIndex = 1629
        Me.PlayerLocGo2.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo2, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'playerlocSave3
        '
        Me.playerlocSave3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave3.BackColor = System.Drawing.Color.Black
        Me.playerlocSave3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave3.Image = My.Resources.Resources.hand_point
        Me.playerlocSave3.Location = New System.Drawing.Point(245, 86)
        Me.playerlocSave3.Name = "playerlocSave3"
        Me.playerlocSave3.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave3.TabIndex = 1638
        Me.playerlocSave3.TabStop = False
        ToolTip2.SetToolTip(Me.playerlocSave3, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label5.Location = New System.Drawing.Point(155, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 1609
        Me.Label5.Text = "Y:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label8.Location = New System.Drawing.Point(102, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 1606
        Me.Label8.Text = "X:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1.Location = New System.Drawing.Point(198, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 1639
        Me.Label1.Text = "Loc"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label2.Location = New System.Drawing.Point(235, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 1640
        Me.Label2.Text = "Reset"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label6.Location = New System.Drawing.Point(280, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 1647
        Me.Label6.Text = "Video Screen"
        '
        'playerW4
        '
        Me.playerW4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW4.Location = New System.Drawing.Point(91, 109)
        Me.playerW4.MaxLength = 4
        Me.playerW4.Name = "playerW4"
        Me.playerW4.Size = New System.Drawing.Size(39, 18)
        Me.playerW4.TabIndex = 1607
        Me.playerW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Playerchk4
        '
        Me.Playerchk4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk4.AutoSize = True
        Me.Playerchk4.BackColor = System.Drawing.Color.Black
        Me.Playerchk4.Enabled = False
        Me.Playerchk4.FlatAppearance.BorderSize = 0
        Me.Playerchk4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk4.ForeColor = System.Drawing.Color.White
        Me.Playerchk4.Location = New System.Drawing.Point(28, 110)
        Me.Playerchk4.Name = "Playerchk4"
        Me.Playerchk4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk4.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk4.TabIndex = 1590
        Me.Playerchk4.Text = "4"
        Me.Playerchk4.UseVisualStyleBackColor = False
        '
        'playerW5
        '
        Me.playerW5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW5.Location = New System.Drawing.Point(363, 29)
        Me.playerW5.MaxLength = 4
        Me.playerW5.Name = "playerW5"
        Me.playerW5.Size = New System.Drawing.Size(39, 18)
        Me.playerW5.TabIndex = 1611
        Me.playerW5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH4
        '
        Me.playerH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH4.Location = New System.Drawing.Point(143, 109)
        Me.playerH4.MaxLength = 4
        Me.playerH4.Name = "playerH4"
        Me.playerH4.Size = New System.Drawing.Size(39, 18)
        Me.playerH4.TabIndex = 1608
        Me.playerH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH5
        '
        Me.playerH5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH5.Location = New System.Drawing.Point(415, 29)
        Me.playerH5.MaxLength = 4
        Me.playerH5.Name = "playerH5"
        Me.playerH5.Size = New System.Drawing.Size(39, 18)
        Me.playerH5.TabIndex = 1612
        Me.playerH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Playerchk6
        '
        Me.Playerchk6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk6.AutoSize = True
        Me.Playerchk6.BackColor = System.Drawing.Color.Black
        Me.Playerchk6.Enabled = False
        Me.Playerchk6.FlatAppearance.BorderSize = 0
        Me.Playerchk6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk6.ForeColor = System.Drawing.Color.White
        Me.Playerchk6.Location = New System.Drawing.Point(300, 56)
        Me.Playerchk6.Name = "Playerchk6"
        Me.Playerchk6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk6.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk6.TabIndex = 1591
        Me.Playerchk6.Text = "6"
        Me.Playerchk6.UseVisualStyleBackColor = False
        '
        'playerW6
        '
        Me.playerW6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerW6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerW6.Location = New System.Drawing.Point(363, 56)
        Me.playerW6.MaxLength = 4
        Me.playerW6.Name = "playerW6"
        Me.playerW6.Size = New System.Drawing.Size(39, 18)
        Me.playerW6.TabIndex = 1615
        Me.playerW6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'playerH6
        '
        Me.playerH6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerH6.Location = New System.Drawing.Point(415, 56)
        Me.playerH6.MaxLength = 4
        Me.playerH6.Name = "playerH6"
        Me.playerH6.Size = New System.Drawing.Size(39, 18)
        Me.playerH6.TabIndex = 1616
        Me.playerH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PlayerLocGo4
        '
        Me.PlayerLocGo4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo4.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo4.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo4.Location = New System.Drawing.Point(203, 112)
        Me.PlayerLocGo4.Name = "PlayerLocGo4"
        Me.PlayerLocGo4.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo4.TabIndex = 1631
        Me.PlayerLocGo4.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo4, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'playerlocSave4
        '
        Me.playerlocSave4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave4.BackColor = System.Drawing.Color.Black
        Me.playerlocSave4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave4.Image = My.Resources.Resources.hand_point
        Me.playerlocSave4.Location = New System.Drawing.Point(245, 112)
        Me.playerlocSave4.Name = "playerlocSave4"
        Me.playerlocSave4.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave4.TabIndex = 1639
        Me.playerlocSave4.TabStop = False
        ToolTip2.SetToolTip(Me.playerlocSave4, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'PlayerLocGo5
        '
        Me.PlayerLocGo5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo5.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo5.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo5.Location = New System.Drawing.Point(475, 32)
        Me.PlayerLocGo5.Name = "PlayerLocGo5"
        Me.PlayerLocGo5.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo5.TabIndex = 1632
        Me.PlayerLocGo5.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo5, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'playerlocSave5
        '
        Me.playerlocSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave5.BackColor = System.Drawing.Color.Black
        Me.playerlocSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave5.Image = My.Resources.Resources.hand_point
        Me.playerlocSave5.Location = New System.Drawing.Point(517, 32)
        Me.playerlocSave5.Name = "playerlocSave5"
        Me.playerlocSave5.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave5.TabIndex = 1640
        Me.playerlocSave5.TabStop = False
        ToolTip2.SetToolTip(Me.playerlocSave5, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'PlayerLocGo6
        '
        Me.PlayerLocGo6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerLocGo6.BackColor = System.Drawing.Color.Black
        Me.PlayerLocGo6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerLocGo6.Image = My.Resources.Resources.hand_point
        Me.PlayerLocGo6.Location = New System.Drawing.Point(475, 59)
        Me.PlayerLocGo6.Name = "PlayerLocGo6"
        Me.PlayerLocGo6.Size = New System.Drawing.Size(12, 12)
        Me.PlayerLocGo6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLocGo6.TabIndex = 1633
        Me.PlayerLocGo6.TabStop = False
        ToolTip2.SetToolTip(Me.PlayerLocGo6, "Move the Players Video Screen to a new location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movilizar el Visua" & _
                "lizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "una nueva localización.")
        '
        'playerlocSave6
        '
        Me.playerlocSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerlocSave6.BackColor = System.Drawing.Color.Black
        Me.playerlocSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerlocSave6.Image = My.Resources.Resources.hand_point
        Me.playerlocSave6.Location = New System.Drawing.Point(517, 59)
        Me.playerlocSave6.Name = "playerlocSave6"
        Me.playerlocSave6.Size = New System.Drawing.Size(12, 12)
        Me.playerlocSave6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playerlocSave6.TabIndex = 1641
        Me.playerlocSave6.TabStop = False
        ToolTip2.SetToolTip(Me.playerlocSave6, "Reset the Players Video Screen to its original location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear" & _
                " el visualizador del Reproductor a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "su localización original.")
        '
        'Playerchk7
        '
        Me.Playerchk7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk7.AutoSize = True
        Me.Playerchk7.BackColor = System.Drawing.Color.Black
        Me.Playerchk7.Enabled = False
        Me.Playerchk7.FlatAppearance.BorderSize = 0
        Me.Playerchk7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk7.ForeColor = System.Drawing.Color.White
        Me.Playerchk7.Location = New System.Drawing.Point(300, 83)
        Me.Playerchk7.Name = "Playerchk7"
        Me.Playerchk7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk7.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk7.TabIndex = 1593
        Me.Playerchk7.Text = "7"
        Me.Playerchk7.UseVisualStyleBackColor = False
        '
        'Playerchk8
        '
        Me.Playerchk8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Playerchk8.AutoSize = True
        Me.Playerchk8.BackColor = System.Drawing.Color.Black
        Me.Playerchk8.Enabled = False
        Me.Playerchk8.FlatAppearance.BorderSize = 0
        Me.Playerchk8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Playerchk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Playerchk8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playerchk8.ForeColor = System.Drawing.Color.White
        Me.Playerchk8.Location = New System.Drawing.Point(300, 110)
        Me.Playerchk8.Name = "Playerchk8"
        Me.Playerchk8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Playerchk8.Size = New System.Drawing.Size(29, 17)
        Me.Playerchk8.TabIndex = 1594
        Me.Playerchk8.Text = "8"
        Me.Playerchk8.UseVisualStyleBackColor = False
        '
        'playerH7
        '
        Me.playerH7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.playerH7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
