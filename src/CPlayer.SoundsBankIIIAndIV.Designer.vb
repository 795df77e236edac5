Imports System.Drawing.Drawing2D 
Imports System.Math 
Imports AxWMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
        Me.listboxbtnO.UseVisualStyleBackColor = False
        'listboxbtnP
        Me.listboxbtnP.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnP.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnP.Location = New System.Drawing.Point(24, 70)
        Me.listboxbtnP.Name = "listboxbtnP"
        Me.listboxbtnP.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnP.TabIndex = 1538
        Me.ToolTip2.SetToolTip(Me.listboxbtnP, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnP.UseVisualStyleBackColor = False
        'listboxbtnQ
        Me.listboxbtnQ.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnQ.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnQ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnQ.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnQ.Location = New System.Drawing.Point(24, 93)
        Me.listboxbtnQ.Name = "listboxbtnQ"
        Me.listboxbtnQ.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnQ.TabIndex = 1539
        Me.ToolTip2.SetToolTip(Me.listboxbtnQ, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnQ.UseVisualStyleBackColor = False
        'listboxbtnR
        Me.listboxbtnR.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnR.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnR.Location = New System.Drawing.Point(24, 116)
        Me.listboxbtnR.Name = "listboxbtnR"
        Me.listboxbtnR.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnR.TabIndex = 1540
        Me.ToolTip2.SetToolTip(Me.listboxbtnR, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnR.UseVisualStyleBackColor = False
        'listboxbtnS
        Me.listboxbtnS.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnS.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnS.Location = New System.Drawing.Point(24, 139)
        Me.listboxbtnS.Name = "listboxbtnS"
        Me.listboxbtnS.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnS.TabIndex = 1541
        Me.ToolTip2.SetToolTip(Me.listboxbtnS, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnS.UseVisualStyleBackColor = False
        'TabPage36
        Me.TabPage36.BackColor = System.Drawing.Color.Black
        Me.TabPage36.Controls.Add(Me.ListBoxA2)
        Me.TabPage36.Controls.Add(Me.listboxbtnG2)
        Me.TabPage36.Controls.Add(Me.listboxbtnH2)
        Me.TabPage36.Controls.Add(Me.listboxbtnI2)
        Me.TabPage36.Controls.Add(Me.listboxbtnJ2)
        Me.TabPage36.Controls.Add(Me.listboxbtnK2)
        Me.TabPage36.Controls.Add(Me.listboxbtnL2)
        Me.TabPage36.Controls.Add(Me.listboxbtnM2)
        Me.TabPage36.Controls.Add(Me.SoundsResetAM2)
        Me.TabPage36.Controls.Add(Me.Label327)
        Me.TabPage36.Controls.Add(Me.listboxbtnA2)
        Me.TabPage36.Controls.Add(Me.listboxbtnB2)
        Me.TabPage36.Controls.Add(Me.listboxbtnC2)
        Me.TabPage36.Controls.Add(Me.listboxbtnD2)
        Me.TabPage36.Controls.Add(Me.listboxbtnE2)
        Me.TabPage36.Controls.Add(Me.listboxbtnF2)
        Me.TabPage36.Controls.Add(Me.ListBoxB2)
        Me.TabPage36.Controls.Add(Me.ListBoxC2)
        Me.TabPage36.Controls.Add(Me.ListBoxD2)
        Me.TabPage36.Controls.Add(Me.ListBoxE2)
        Me.TabPage36.Controls.Add(Me.ListBoxF2)
        Me.TabPage36.Controls.Add(Me.ListBoxG2)
        Me.TabPage36.Controls.Add(Me.ListBoxH2)
        Me.TabPage36.Controls.Add(Me.ListBoxI2)
        Me.TabPage36.Controls.Add(Me.ListBoxJ2)
        Me.TabPage36.Controls.Add(Me.ListBoxK2)
        Me.TabPage36.Controls.Add(Me.ListBoxL2)
        Me.TabPage36.Controls.Add(Me.ListBoxM2)
        Me.TabPage36.Controls.Add(Me.Label342)
        Me.TabPage36.Controls.Add(Me.Label341)
        Me.TabPage36.Controls.Add(Me.Label340)
        Me.TabPage36.Controls.Add(Me.Label339)
        Me.TabPage36.Controls.Add(Me.Label338)
        Me.TabPage36.Controls.Add(Me.Label337)
        Me.TabPage36.Controls.Add(Me.Label336)
        Me.TabPage36.Controls.Add(Me.Label335)
        Me.TabPage36.Controls.Add(Me.Label333)
        Me.TabPage36.Controls.Add(Me.Label332)
        Me.TabPage36.Controls.Add(Me.Label331)
        Me.TabPage36.Controls.Add(Me.Label330)
        Me.TabPage36.Controls.Add(Me.Label329)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(851, 374)
        Me.TabPage36.TabIndex = 2
        Me.TabPage36.Text = "Sounds Bank III"
        Me.ToolTip2.SetToolTip(Me.TabPage36, "Banco de Sonidos III.")
        'ListBoxA2
        Me.ListBoxA2.AccessibleDescription = ""
        Me.ListBoxA2.AllowDrop = True
        Me.ListBoxA2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxA2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxA2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxA2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxA2.ForeColor = System.Drawing.Color.White
        Me.ListBoxA2.FormattingEnabled = True
        Me.ListBoxA2.Location = New System.Drawing.Point(49, 23)
        Me.ListBoxA2.Name = "ListBoxA2"
        Me.ListBoxA2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxA2.TabIndex = 1587
        'listboxbtnG2
        Me.listboxbtnG2.AllowDrop = True
        Me.listboxbtnG2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnG2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnG2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnG2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnG2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnG2.Location = New System.Drawing.Point(30, 162)
        Me.listboxbtnG2.Name = "listboxbtnG2"
        Me.listboxbtnG2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnG2.TabIndex = 1572
        Me.ToolTip2.SetToolTip(Me.listboxbtnG2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnG2.UseVisualStyleBackColor = False
        'listboxbtnH2
        Me.listboxbtnH2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnH2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnH2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnH2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnH2.Location = New System.Drawing.Point(30, 185)
        Me.listboxbtnH2.Name = "listboxbtnH2"
        Me.listboxbtnH2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnH2.TabIndex = 1573
        Me.ToolTip2.SetToolTip(Me.listboxbtnH2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnH2.UseVisualStyleBackColor = False
        'listboxbtnI2
        Me.listboxbtnI2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnI2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnI2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnI2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnI2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnI2.Location = New System.Drawing.Point(30, 208)
        Me.listboxbtnI2.Name = "listboxbtnI2"
        Me.listboxbtnI2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnI2.TabIndex = 1574
        Me.ToolTip2.SetToolTip(Me.listboxbtnI2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnI2.UseVisualStyleBackColor = False
        'listboxbtnJ2
        Me.listboxbtnJ2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnJ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnJ2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnJ2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnJ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnJ2.Location = New System.Drawing.Point(30, 231)
        Me.listboxbtnJ2.Name = "listboxbtnJ2"
        Me.listboxbtnJ2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnJ2.TabIndex = 1575
        Me.ToolTip2.SetToolTip(Me.listboxbtnJ2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnJ2.UseVisualStyleBackColor = False
        'listboxbtnK2
        Me.listboxbtnK2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnK2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnK2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnK2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnK2.Location = New System.Drawing.Point(30, 254)
        Me.listboxbtnK2.Name = "listboxbtnK2"
        Me.listboxbtnK2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnK2.TabIndex = 1576
        Me.ToolTip2.SetToolTip(Me.listboxbtnK2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnK2.UseVisualStyleBackColor = False
        'listboxbtnL2
        Me.listboxbtnL2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnL2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnL2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnL2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnL2.Location = New System.Drawing.Point(30, 277)
        Me.listboxbtnL2.Name = "listboxbtnL2"
        Me.listboxbtnL2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnL2.TabIndex = 1577
        Me.ToolTip2.SetToolTip(Me.listboxbtnL2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnL2.UseVisualStyleBackColor = False
        'listboxbtnM2
        Me.listboxbtnM2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnM2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnM2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnM2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnM2.Location = New System.Drawing.Point(30, 300)
        Me.listboxbtnM2.Name = "listboxbtnM2"
        Me.listboxbtnM2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnM2.TabIndex = 1578
        Me.ToolTip2.SetToolTip(Me.listboxbtnM2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnM2.UseVisualStyleBackColor = False
        'SoundsResetAM2
        Me.SoundsResetAM2.BackColor = System.Drawing.Color.Red
        Me.SoundsResetAM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundsResetAM2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.SoundsResetAM2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.SoundsResetAM2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundsResetAM2.ForeColor = System.Drawing.Color.Maroon
        Me.SoundsResetAM2.Location = New System.Drawing.Point(30, 340)
        Me.SoundsResetAM2.Name = "SoundsResetAM2"
        Me.SoundsResetAM2.Size = New System.Drawing.Size(14, 14)
        Me.SoundsResetAM2.TabIndex = 1579
        Me.ToolTip2.SetToolTip(Me.SoundsResetAM2, "Reset all saved selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todas las selecciones guardadas.")
        Me.SoundsResetAM2.UseVisualStyleBackColor = False
        'Label327
        Me.Label327.AutoSize = True
        Me.Label327.BackColor = System.Drawing.Color.Black
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label327.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.White
        Me.Label327.Location = New System.Drawing.Point(49, 340)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(110, 15)
        Me.Label327.TabIndex = 1580
        Me.Label327.Text = "Reset Column Sounds"
        'listboxbtnA2
        Me.listboxbtnA2.AllowDrop = True
        Me.listboxbtnA2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnA2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnA2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnA2.Location = New System.Drawing.Point(30, 24)
        Me.listboxbtnA2.Name = "listboxbtnA2"
        Me.listboxbtnA2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnA2.TabIndex = 1581
        Me.ToolTip2.SetToolTip(Me.listboxbtnA2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnA2.UseVisualStyleBackColor = False
        'listboxbtnB2
        Me.listboxbtnB2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnB2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnB2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnB2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnB2.Location = New System.Drawing.Point(30, 47)
        Me.listboxbtnB2.Name = "listboxbtnB2"
        Me.listboxbtnB2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnB2.TabIndex = 1582
        Me.ToolTip2.SetToolTip(Me.listboxbtnB2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnB2.UseVisualStyleBackColor = False
        'listboxbtnC2
        Me.listboxbtnC2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnC2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnC2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnC2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnC2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnC2.Location = New System.Drawing.Point(30, 70)
        Me.listboxbtnC2.Name = "listboxbtnC2"
        Me.listboxbtnC2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnC2.TabIndex = 1583
        Me.ToolTip2.SetToolTip(Me.listboxbtnC2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnC2.UseVisualStyleBackColor = False
        'listboxbtnD2
        Me.listboxbtnD2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnD2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnD2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnD2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnD2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnD2.Location = New System.Drawing.Point(30, 93)
        Me.listboxbtnD2.Name = "listboxbtnD2"
        Me.listboxbtnD2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnD2.TabIndex = 1584
        Me.ToolTip2.SetToolTip(Me.listboxbtnD2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnD2.UseVisualStyleBackColor = False
        'listboxbtnE2
        Me.listboxbtnE2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnE2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnE2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnE2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnE2.Location = New System.Drawing.Point(30, 116)
        Me.listboxbtnE2.Name = "listboxbtnE2"
        Me.listboxbtnE2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnE2.TabIndex = 1585
        Me.ToolTip2.SetToolTip(Me.listboxbtnE2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnE2.UseVisualStyleBackColor = False
        'listboxbtnF2
        Me.listboxbtnF2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnF2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnF2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnF2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnF2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnF2.Location = New System.Drawing.Point(30, 139)
        Me.listboxbtnF2.Name = "listboxbtnF2"
        Me.listboxbtnF2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnF2.TabIndex = 1586
        Me.ToolTip2.SetToolTip(Me.listboxbtnF2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnF2.UseVisualStyleBackColor = False
        'ListBoxB2
        Me.ListBoxB2.AccessibleDescription = ""
        Me.ListBoxB2.AllowDrop = True
        Me.ListBoxB2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxB2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxB2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxB2.ForeColor = System.Drawing.Color.White
        Me.ListBoxB2.FormattingEnabled = True
        Me.ListBoxB2.Location = New System.Drawing.Point(49, 46)
        Me.ListBoxB2.Name = "ListBoxB2"
        Me.ListBoxB2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxB2.TabIndex = 1589
        'ListBoxC2
        Me.ListBoxC2.AccessibleDescription = ""
        Me.ListBoxC2.AllowDrop = True
        Me.ListBoxC2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxC2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxC2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxC2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxC2.ForeColor = System.Drawing.Color.White
        Me.ListBoxC2.FormattingEnabled = True
        Me.ListBoxC2.Location = New System.Drawing.Point(49, 69)
        Me.ListBoxC2.Name = "ListBoxC2"
        Me.ListBoxC2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxC2.TabIndex = 1590
        'ListBoxD2
        Me.ListBoxD2.AccessibleDescription = ""
        Me.ListBoxD2.AllowDrop = True
        Me.ListBoxD2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxD2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxD2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxD2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxD2.ForeColor = System.Drawing.Color.White
        Me.ListBoxD2.FormattingEnabled = True
        Me.ListBoxD2.Location = New System.Drawing.Point(49, 92)
        Me.ListBoxD2.Name = "ListBoxD2"
        Me.ListBoxD2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxD2.TabIndex = 1591
        'ListBoxE2
        Me.ListBoxE2.AccessibleDescription = ""
        Me.ListBoxE2.AllowDrop = True
        Me.ListBoxE2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxE2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxE2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxE2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxE2.ForeColor = System.Drawing.Color.White
        Me.ListBoxE2.FormattingEnabled = True
        Me.ListBoxE2.Location = New System.Drawing.Point(49, 115)
        Me.ListBoxE2.Name = "ListBoxE2"
        Me.ListBoxE2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxE2.TabIndex = 1592
        'ListBoxF2
        Me.ListBoxF2.AccessibleDescription = ""
        Me.ListBoxF2.AllowDrop = True
        Me.ListBoxF2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxF2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxF2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxF2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxF2.ForeColor = System.Drawing.Color.White
        Me.ListBoxF2.FormattingEnabled = True
        Me.ListBoxF2.Location = New System.Drawing.Point(49, 138)
        Me.ListBoxF2.Name = "ListBoxF2"
        Me.ListBoxF2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxF2.TabIndex = 1593
        'ListBoxG2
        Me.ListBoxG2.AccessibleDescription = ""
        Me.ListBoxG2.AllowDrop = True
        Me.ListBoxG2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxG2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxG2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxG2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxG2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxG2.ForeColor = System.Drawing.Color.White
        Me.ListBoxG2.FormattingEnabled = True
        Me.ListBoxG2.Location = New System.Drawing.Point(49, 161)
        Me.ListBoxG2.Name = "ListBoxG2"
        Me.ListBoxG2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxG2.TabIndex = 1594
        'ListBoxH2
        Me.ListBoxH2.AccessibleDescription = ""
        Me.ListBoxH2.AllowDrop = True
        Me.ListBoxH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxH2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxH2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxH2.ForeColor = System.Drawing.Color.White
        Me.ListBoxH2.FormattingEnabled = True
        Me.ListBoxH2.Location = New System.Drawing.Point(49, 184)
        Me.ListBoxH2.Name = "ListBoxH2"
        Me.ListBoxH2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxH2.TabIndex = 1595
        'ListBoxI2
        Me.ListBoxI2.AccessibleDescription = ""
        Me.ListBoxI2.AllowDrop = True
        Me.ListBoxI2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxI2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxI2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxI2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxI2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxI2.ForeColor = System.Drawing.Color.White
        Me.ListBoxI2.FormattingEnabled = True
        Me.ListBoxI2.Location = New System.Drawing.Point(49, 207)
        Me.ListBoxI2.Name = "ListBoxI2"
        Me.ListBoxI2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxI2.TabIndex = 1596
        'ListBoxJ2
        Me.ListBoxJ2.AccessibleDescription = ""
        Me.ListBoxJ2.AllowDrop = True
        Me.ListBoxJ2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxJ2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxJ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxJ2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxJ2.ForeColor = System.Drawing.Color.White
        Me.ListBoxJ2.FormattingEnabled = True
        Me.ListBoxJ2.Location = New System.Drawing.Point(49, 230)
        Me.ListBoxJ2.Name = "ListBoxJ2"
        Me.ListBoxJ2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxJ2.TabIndex = 1597
        'ListBoxK2
        Me.ListBoxK2.AccessibleDescription = ""
        Me.ListBoxK2.AllowDrop = True
        Me.ListBoxK2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxK2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxK2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxK2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxK2.ForeColor = System.Drawing.Color.White
        Me.ListBoxK2.FormattingEnabled = True
        Me.ListBoxK2.Location = New System.Drawing.Point(49, 253)
        Me.ListBoxK2.Name = "ListBoxK2"
        Me.ListBoxK2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxK2.TabIndex = 1598
        'ListBoxL2
        Me.ListBoxL2.AccessibleDescription = ""
        Me.ListBoxL2.AllowDrop = True
        Me.ListBoxL2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxL2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxL2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxL2.ForeColor = System.Drawing.Color.White
        Me.ListBoxL2.FormattingEnabled = True
        Me.ListBoxL2.Location = New System.Drawing.Point(49, 276)
        Me.ListBoxL2.Name = "ListBoxL2"
        Me.ListBoxL2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxL2.TabIndex = 1599
        'ListBoxM2
        Me.ListBoxM2.AccessibleDescription = ""
        Me.ListBoxM2.AllowDrop = True
        Me.ListBoxM2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxM2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxM2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxM2.ForeColor = System.Drawing.Color.White
        Me.ListBoxM2.FormattingEnabled = True
        Me.ListBoxM2.Location = New System.Drawing.Point(49, 299)
        Me.ListBoxM2.Name = "ListBoxM2"
        Me.ListBoxM2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxM2.TabIndex = 1600
        'Label342
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.White
        Me.Label342.Location = New System.Drawing.Point(6, 70)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(22, 13)
        Me.Label342.TabIndex = 1601
        Me.Label342.Text = "C2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label341
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.White
        Me.Label341.Location = New System.Drawing.Point(6, 24)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(22, 13)
        Me.Label341.TabIndex = 1570
        Me.Label341.Text = "A2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label340
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.White
        Me.Label340.Location = New System.Drawing.Point(6, 47)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(22, 13)
        Me.Label340.TabIndex = 1588
        Me.Label340.Text = "B2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label339
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.White
        Me.Label339.Location = New System.Drawing.Point(6, 93)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(23, 13)
        Me.Label339.TabIndex = 1602
        Me.Label339.Text = "D2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label338
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.White
        Me.Label338.Location = New System.Drawing.Point(6, 115)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(21, 13)
        Me.Label338.TabIndex = 1603
        Me.Label338.Text = "E2:"
        'Label337
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.White
        Me.Label337.Location = New System.Drawing.Point(6, 138)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(21, 13)
        Me.Label337.TabIndex = 1604
        Me.Label337.Text = "F2:"
        'Label336
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.White
        Me.Label336.Location = New System.Drawing.Point(6, 161)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(23, 13)
        Me.Label336.TabIndex = 1605
        Me.Label336.Text = "G2:"
        'Label335
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.White
        Me.Label335.Location = New System.Drawing.Point(6, 185)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(23, 13)
        Me.Label335.TabIndex = 1606
        Me.Label335.Text = "H2:"
        'Label333
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.White
        Me.Label333.Location = New System.Drawing.Point(6, 207)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(19, 13)
        Me.Label333.TabIndex = 1607
        Me.Label333.Text = "I2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label332
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.White
        Me.Label332.Location = New System.Drawing.Point(6, 230)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(20, 13)
        Me.Label332.TabIndex = 1608
        Me.Label332.Text = "J2:"
        'Label331
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.White
        Me.Label331.Location = New System.Drawing.Point(6, 254)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(22, 13)
        Me.Label331.TabIndex = 1609
        Me.Label331.Text = "K2:"
        'Label330
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.White
        Me.Label330.Location = New System.Drawing.Point(6, 276)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(21, 13)
        Me.Label330.TabIndex = 1610
        Me.Label330.Text = "L2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label329
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.White
        Me.Label329.Location = New System.Drawing.Point(6, 299)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(25, 13)
        Me.Label329.TabIndex = 1611
        Me.Label329.Text = "M2:"
        'TabPage37
        Me.TabPage37.BackColor = System.Drawing.Color.Black
        Me.TabPage37.Controls.Add(Me.ListBoxN2)
        Me.TabPage37.Controls.Add(Me.Label355)
        Me.TabPage37.Controls.Add(Me.Label354)
        Me.TabPage37.Controls.Add(Me.Label353)
        Me.TabPage37.Controls.Add(Me.Label352)
        Me.TabPage37.Controls.Add(Me.Label351)
        Me.TabPage37.Controls.Add(Me.Label350)
        Me.TabPage37.Controls.Add(Me.Label349)
        Me.TabPage37.Controls.Add(Me.Label348)
        Me.TabPage37.Controls.Add(Me.Label347)
        Me.TabPage37.Controls.Add(Me.Label346)
        Me.TabPage37.Controls.Add(Me.Label345)
        Me.TabPage37.Controls.Add(Me.Label344)
        Me.TabPage37.Controls.Add(Me.Label343)
        Me.TabPage37.Controls.Add(Me.listboxbtnT2)
        Me.TabPage37.Controls.Add(Me.listboxbtnU2)
        Me.TabPage37.Controls.Add(Me.listboxbtnV2)
        Me.TabPage37.Controls.Add(Me.listboxbtnW2)
        Me.TabPage37.Controls.Add(Me.listboxbtnX2)
        Me.TabPage37.Controls.Add(Me.listboxbtnY2)
        Me.TabPage37.Controls.Add(Me.listboxbtnZ2)
        Me.TabPage37.Controls.Add(Me.SoundsResetNZ2)
        Me.TabPage37.Controls.Add(Me.Label325)
        Me.TabPage37.Controls.Add(Me.listboxbtnN2)
        Me.TabPage37.Controls.Add(Me.listboxbtnO2)
        Me.TabPage37.Controls.Add(Me.listboxbtnP2)
        Me.TabPage37.Controls.Add(Me.listboxbtnQ2)
        Me.TabPage37.Controls.Add(Me.listboxbtnR2)
        Me.TabPage37.Controls.Add(Me.listboxbtnS2)
        Me.TabPage37.Controls.Add(Me.ListBoxO2)
        Me.TabPage37.Controls.Add(Me.ListBoxP2)
        Me.TabPage37.Controls.Add(Me.ListBoxQ2)
        Me.TabPage37.Controls.Add(Me.ListBoxR2)
        Me.TabPage37.Controls.Add(Me.ListBoxS2)
        Me.TabPage37.Controls.Add(Me.ListBoxT2)
        Me.TabPage37.Controls.Add(Me.ListBoxU2)
        Me.TabPage37.Controls.Add(Me.ListBoxV2)
        Me.TabPage37.Controls.Add(Me.ListBoxW2)
        Me.TabPage37.Controls.Add(Me.ListBoxX2)
        Me.TabPage37.Controls.Add(Me.ListBoxY2)
        Me.TabPage37.Controls.Add(Me.ListBoxZ2)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(851, 374)
        Me.TabPage37.TabIndex = 3
        Me.TabPage37.Text = "Sounds Bank IV"
        Me.ToolTip2.SetToolTip(Me.TabPage37, "Banco de Sonidos IV.")
        'ListBoxN2
        Me.ListBoxN2.AccessibleDescription = ""
        Me.ListBoxN2.AllowDrop = True
        Me.ListBoxN2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxN2.BackColor = System.Drawing.Color.LightSlateGray
        Me.ListBoxN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxN2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxN2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxN2.ForeColor = System.Drawing.Color.White
        Me.ListBoxN2.FormattingEnabled = True
        Me.ListBoxN2.Location = New System.Drawing.Point(49, 23)
        Me.ListBoxN2.Name = "ListBoxN2"
        Me.ListBoxN2.Size = New System.Drawing.Size(795, 15)
        Me.ListBoxN2.TabIndex = 1628
        'Label355
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.White
        Me.Label355.Location = New System.Drawing.Point(6, 24)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(23, 13)
        Me.Label355.TabIndex = 1653
        Me.Label355.Text = "N2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label354
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.White
        Me.Label354.Location = New System.Drawing.Point(6, 93)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(23, 13)
        Me.Label354.TabIndex = 1643
        Me.Label354.Text = "Q2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label353
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.White
        Me.Label353.Location = New System.Drawing.Point(6, 47)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(23, 13)
        Me.Label353.TabIndex = 1641
        Me.Label353.Text = "O2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label352
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.White
        Me.Label352.Location = New System.Drawing.Point(6, 70)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(22, 13)
        Me.Label352.TabIndex = 1642
        Me.Label352.Text = "P2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label351
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.White
        Me.Label351.Location = New System.Drawing.Point(6, 116)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(22, 13)
        Me.Label351.TabIndex = 1644
        Me.Label351.Text = "R2:"
        'Label350
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.White
        Me.Label350.Location = New System.Drawing.Point(6, 138)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(21, 13)
        Me.Label350.TabIndex = 1645
        Me.Label350.Text = "S2:"
        'Label349
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.White
        Me.Label349.Location = New System.Drawing.Point(6, 161)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(21, 13)
        Me.Label349.TabIndex = 1646
        Me.Label349.Text = "T2:"
        'Label348
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.White
        Me.Label348.Location = New System.Drawing.Point(6, 184)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(23, 13)
        Me.Label348.TabIndex = 1647
        Me.Label348.Text = "U2:"
        'Label347
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.White
        Me.Label347.Location = New System.Drawing.Point(6, 208)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(22, 13)
        Me.Label347.TabIndex = 1648
        Me.Label347.Text = "V2:"
        'Label346
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.White
        Me.Label346.Location = New System.Drawing.Point(5, 230)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(26, 13)
        Me.Label346.TabIndex = 1649
        Me.Label346.Text = "W2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label345
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.White
        Me.Label345.Location = New System.Drawing.Point(6, 253)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(22, 13)
        Me.Label345.TabIndex = 1650
        Me.Label345.Text = "X2:"
        'Label344
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.White
        Me.Label344.Location = New System.Drawing.Point(6, 277)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(21, 13)
        Me.Label344.TabIndex = 1651
        Me.Label344.Text = "Y2:"
        'Label343
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.White
        Me.Label343.Location = New System.Drawing.Point(6, 299)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(21, 13)
        Me.Label343.TabIndex = 1652
        Me.Label343.Text = "Z2:"
        'listboxbtnT2
        Me.listboxbtnT2.AllowDrop = True
        Me.listboxbtnT2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnT2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnT2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnT2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnT2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnT2.Location = New System.Drawing.Point(30, 162)
        Me.listboxbtnT2.Name = "listboxbtnT2"
        Me.listboxbtnT2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnT2.TabIndex = 1613
        Me.ToolTip2.SetToolTip(Me.listboxbtnT2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnT2.UseVisualStyleBackColor = False
        'listboxbtnU2
        Me.listboxbtnU2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnU2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnU2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnU2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnU2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnU2.Location = New System.Drawing.Point(30, 185)
        Me.listboxbtnU2.Name = "listboxbtnU2"
        Me.listboxbtnU2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnU2.TabIndex = 1614
        Me.ToolTip2.SetToolTip(Me.listboxbtnU2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnU2.UseVisualStyleBackColor = False
        'listboxbtnV2
        Me.listboxbtnV2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnV2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnV2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnV2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnV2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnV2.Location = New System.Drawing.Point(30, 208)
        Me.listboxbtnV2.Name = "listboxbtnV2"
        Me.listboxbtnV2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnV2.TabIndex = 1615
        Me.ToolTip2.SetToolTip(Me.listboxbtnV2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnV2.UseVisualStyleBackColor = False
        'listboxbtnW2
        Me.listboxbtnW2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnW2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnW2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.listboxbtnW2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.listboxbtnW2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.listboxbtnW2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxbtnW2.Location = New System.Drawing.Point(30, 231)
        Me.listboxbtnW2.Name = "listboxbtnW2"
        Me.listboxbtnW2.Size = New System.Drawing.Size(14, 14)
        Me.listboxbtnW2.TabIndex = 1616
        Me.ToolTip2.SetToolTip(Me.listboxbtnW2, "Add / Save Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir / Guardar Selección.")
        Me.listboxbtnW2.UseVisualStyleBackColor = False
        'listboxbtnX2
        Me.listboxbtnX2.BackColor = System.Drawing.Color.OliveDrab
        Me.listboxbtnX2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listboxbtnX2.FlatAppearance.BorderColor = System.Drawing.Color.Black
    End Sub

End Class
