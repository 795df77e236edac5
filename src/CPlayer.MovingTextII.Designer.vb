Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        Me.TableLayoutPanel15.Controls.Add(Me.mTextTime6, 6, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.mTextTime7, 6, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.sMtFontSize8, 5, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.MtVlabelChk5, 7, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.MtVlabelChk6, 7, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.MtVlabelChk7, 7, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.MtVlabelChk8, 7, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.BouncingT6, 8, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.BouncingT7, 8, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.BouncingT8, 8, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.BouncingT5, 8, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label628, 8, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.gotoAmnu2a, 10, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.gotoAmnu2b, 10, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.gotoAmnu2c, 10, 4)
        Me.TableLayoutPanel15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(4, 2)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 5
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(837, 159)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'MtSave5
        '
        Me.MtSave5.AllowDrop = True
        Me.MtSave5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave5.BackColor = System.Drawing.Color.Transparent
        Me.MtSave5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave5.FlatAppearance.BorderSize = 0
        Me.MtSave5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave5.Image = My.Resources.Resources.drive_disk
        Me.MtSave5.Location = New System.Drawing.Point(233, 39)
        Me.MtSave5.Name = "MtSave5"
        Me.MtSave5.Size = New System.Drawing.Size(16, 16)
        Me.MtSave5.TabIndex = 1782
        Me.ToolTip2.SetToolTip(Me.MtSave5, "Guardar Texto.")
        Me.MtSave5.UseVisualStyleBackColor = False
        '
        'MtSave6
        '
        Me.MtSave6.AllowDrop = True
        Me.MtSave6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave6.BackColor = System.Drawing.Color.Transparent
        Me.MtSave6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave6.FlatAppearance.BorderSize = 0
        Me.MtSave6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave6.Image = My.Resources.Resources.drive_disk
        Me.MtSave6.Location = New System.Drawing.Point(233, 70)
        Me.MtSave6.Name = "MtSave6"
        Me.MtSave6.Size = New System.Drawing.Size(16, 16)
        Me.MtSave6.TabIndex = 1783
        Me.ToolTip2.SetToolTip(Me.MtSave6, "Guardar Texto.")
        Me.MtSave6.UseVisualStyleBackColor = False
        '
        'MtSave7
        '
        Me.MtSave7.AllowDrop = True
        Me.MtSave7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave7.BackColor = System.Drawing.Color.Transparent
        Me.MtSave7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave7.FlatAppearance.BorderSize = 0
        Me.MtSave7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave7.Image = My.Resources.Resources.drive_disk
        Me.MtSave7.Location = New System.Drawing.Point(233, 101)
        Me.MtSave7.Name = "MtSave7"
        Me.MtSave7.Size = New System.Drawing.Size(16, 16)
        Me.MtSave7.TabIndex = 1784
        Me.ToolTip2.SetToolTip(Me.MtSave7, "Guardar Texto.")
        Me.MtSave7.UseVisualStyleBackColor = False
        '
        'MtSave8
        '
        Me.MtSave8.AllowDrop = True
        Me.MtSave8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtSave8.BackColor = System.Drawing.Color.Transparent
        Me.MtSave8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MtSave8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MtSave8.FlatAppearance.BorderSize = 0
        Me.MtSave8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtSave8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtSave8.Image = My.Resources.Resources.drive_disk
        Me.MtSave8.Location = New System.Drawing.Point(233, 133)
        Me.MtSave8.Name = "MtSave8"
        Me.MtSave8.Size = New System.Drawing.Size(16, 16)
        Me.MtSave8.TabIndex = 1785
        Me.ToolTip2.SetToolTip(Me.MtSave8, "Guardar Texto.")
        Me.MtSave8.UseVisualStyleBackColor = False
        '
        'Label723
        '
        Me.Label723.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label723.AutoSize = True
        Me.Label723.BackColor = System.Drawing.Color.Transparent
        Me.Label723.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label723.Location = New System.Drawing.Point(226, 3)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(29, 26)
        Me.Label723.TabIndex = 1781
        Me.Label723.Text = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text"
        '
        'ActionCode8
        '
        Me.ActionCode8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode8.BackColor = System.Drawing.Color.White
        Me.ActionCode8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode8.ForeColor = System.Drawing.Color.Black
        Me.ActionCode8.Location = New System.Drawing.Point(715, 131)
        Me.ActionCode8.Name = "ActionCode8"
        Me.ActionCode8.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode8.TabIndex = 1243
        Me.ActionCode8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode8, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose th" & _
                "e Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a P" & _
                "rogramar en el Texto.")
        '
        'Label641
        '
        Me.Label641.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label641.AutoSize = True
        Me.Label641.BackColor = System.Drawing.Color.Black
        Me.Label641.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label641.Location = New System.Drawing.Point(26, 71)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(17, 13)
        Me.Label641.TabIndex = 1866
        Me.Label641.Text = "VI"
        '
        'Label642
        '
        Me.Label642.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label642.AutoSize = True
        Me.Label642.BackColor = System.Drawing.Color.Black
        Me.Label642.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label642.Location = New System.Drawing.Point(25, 102)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(20, 13)
        Me.Label642.TabIndex = 1867
        Me.Label642.Text = "VII"
        '
        'Label643
        '
        Me.Label643.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label643.AutoSize = True
        Me.Label643.BackColor = System.Drawing.Color.Black
        Me.Label643.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label643.Location = New System.Drawing.Point(23, 135)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(23, 13)
        Me.Label643.TabIndex = 1868
        Me.Label643.Text = "VIII"
        '
        'ActionCode7
        '
        Me.ActionCode7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode7.BackColor = System.Drawing.Color.White
        Me.ActionCode7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode7.ForeColor = System.Drawing.Color.Black
        Me.ActionCode7.Location = New System.Drawing.Point(715, 99)
        Me.ActionCode7.Name = "ActionCode7"
        Me.ActionCode7.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode7.TabIndex = 1242
        Me.ActionCode7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode7, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose th" & _
                "e Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a P" & _
                "rogramar en el Texto.")
        '
        'ActionCode6
        '
        Me.ActionCode6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode6.BackColor = System.Drawing.Color.White
        Me.ActionCode6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode6.ForeColor = System.Drawing.Color.Black
        Me.ActionCode6.Location = New System.Drawing.Point(715, 68)
        Me.ActionCode6.Name = "ActionCode6"
        Me.ActionCode6.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode6.TabIndex = 1241
        Me.ActionCode6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode6, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose th" & _
                "e Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a P" & _
                "rogramar en el Texto.")
        '
        'gotoAmnu2
        '
        Me.gotoAmnu2.AllowDrop = True
        Me.gotoAmnu2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu2.BackColor = System.Drawing.Color.Black
        Me.gotoAmnu2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gotoAmnu2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu2.FlatAppearance.BorderSize = 0
        Me.gotoAmnu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gotoAmnu2.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu2.Location = New System.Drawing.Point(789, 39)
        Me.gotoAmnu2.Name = "gotoAmnu2"
        Me.gotoAmnu2.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu2.TabIndex = 1830
        Me.ToolTip2.SetToolTip(Me.gotoAmnu2, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar e" & _
                "l Menú de Acciones.")
        Me.gotoAmnu2.UseVisualStyleBackColor = False
        '
        'Label637
        '
        Me.Label637.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label637.AutoSize = True
        Me.Label637.BackColor = System.Drawing.Color.Transparent
        Me.Label637.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.ForeColor = System.Drawing.Color.White
        Me.Label637.Location = New System.Drawing.Point(571, 3)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(30, 26)
        Me.Label637.TabIndex = 1850
        Me.Label637.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text"
        '
        'sMtFBackColor8
        '
        Me.sMtFBackColor8.AllowDrop = True
        Me.sMtFBackColor8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor8.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor8.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor8.Image = My.Resources.Resources.palette
        Me.sMtFBackColor8.Location = New System.Drawing.Point(371, 133)
        Me.sMtFBackColor8.Name = "sMtFBackColor8"
        Me.sMtFBackColor8.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor8.TabIndex = 1850
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor8, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del T" & _
                "rasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor8.UseVisualStyleBackColor = False
        '
        'sMtFontColor8
        '
        Me.sMtFontColor8.AllowDrop = True
        Me.sMtFontColor8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor8.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor8.FlatAppearance.BorderSize = 0
        Me.sMtFontColor8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor8.Image = My.Resources.Resources.palette
        Me.sMtFontColor8.Location = New System.Drawing.Point(302, 133)
        Me.sMtFontColor8.Name = "sMtFontColor8"
        Me.sMtFontColor8.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor8.TabIndex = 1831
        Me.ToolTip2.SetToolTip(Me.sMtFontColor8, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor8.UseVisualStyleBackColor = False
        '
        'ActionCode5
        '
        Me.ActionCode5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActionCode5.BackColor = System.Drawing.Color.White
        Me.ActionCode5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionCode5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionCode5.ForeColor = System.Drawing.Color.Black
        Me.ActionCode5.Location = New System.Drawing.Point(715, 37)
        Me.ActionCode5.Name = "ActionCode5"
        Me.ActionCode5.Size = New System.Drawing.Size(17, 20)
        Me.ActionCode5.TabIndex = 1240
        Me.ActionCode5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.ActionCode5, "Click the Action Menu Option" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Choose th" & _
                "e Number Action to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program your Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia al Men" & _
                "ú de Acciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para entrar aquí el número de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opción a P" & _
                "rogramar en el Texto.")
        '
        'Label636
        '
        Me.Label636.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label636.AutoSize = True
        Me.Label636.BackColor = System.Drawing.Color.Black
        Me.Label636.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label636.Location = New System.Drawing.Point(97, 9)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(82, 13)
        Me.Label636.TabIndex = 1852
        Me.Label636.Text = "Text Description"
        '
        'Label635
        '
        Me.Label635.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label635.AutoSize = True
        Me.Label635.BackColor = System.Drawing.Color.Black
        Me.Label635.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label635.Location = New System.Drawing.Point(28, 40)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(14, 13)
        Me.Label635.TabIndex = 1851
        Me.Label635.Text = "V"
        '
        'Label632
        '
        Me.Label632.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label632.AutoSize = True
        Me.Label632.BackColor = System.Drawing.Color.Transparent
        Me.Label632.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label632.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label632.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label632.Location = New System.Drawing.Point(498, 9)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(38, 13)
        Me.Label632.TabIndex = 1849
        Me.Label632.Text = "Timing"
        '
        'Label627
        '
        Me.Label627.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label627.AutoSize = True
        Me.Label627.BackColor = System.Drawing.Color.Transparent
        Me.Label627.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label627.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label627.Location = New System.Drawing.Point(434, 3)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(28, 26)
        Me.Label627.TabIndex = 1660
        Me.Label627.Text = "Font" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size"
        '
        'Label626
        '
        Me.Label626.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label626.AutoSize = True
        Me.Label626.BackColor = System.Drawing.Color.Transparent
        Me.Label626.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label626.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label626.Location = New System.Drawing.Point(348, 3)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(62, 26)
        Me.Label626.TabIndex = 1659
        Me.Label626.Text = "Background" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        '
        'Label624
        '
        Me.Label624.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label624.AutoSize = True
        Me.Label624.BackColor = System.Drawing.Color.Transparent
        Me.Label624.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label624.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label624.Location = New System.Drawing.Point(294, 3)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(32, 26)
        Me.Label624.TabIndex = 1658
        Me.Label624.Text = "Font" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        '
        'Label634
        '
        Me.Label634.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label634.AutoSize = True
        Me.Label634.BackColor = System.Drawing.Color.Black
        Me.Label634.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label634.Location = New System.Drawing.Point(22, 9)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(26, 13)
        Me.Label634.TabIndex = 1850
        Me.Label634.Text = "Text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'sMtFontSize7
        '
        Me.sMtFontSize7.AllowDrop = True
        Me.sMtFontSize7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize7.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize7.FlatAppearance.BorderSize = 0
        Me.sMtFontSize7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize7.Image = My.Resources.Resources.font
        Me.sMtFontSize7.Location = New System.Drawing.Point(440, 101)
        Me.sMtFontSize7.Name = "sMtFontSize7"
        Me.sMtFontSize7.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize7.TabIndex = 1833
        Me.ToolTip2.SetToolTip(Me.sMtFontSize7, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / C" & _
                "olor.")
        Me.sMtFontSize7.UseVisualStyleBackColor = False
        '
        'sMtFBackColor7
        '
        Me.sMtFBackColor7.AllowDrop = True
        Me.sMtFBackColor7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor7.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor7.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor7.Image = My.Resources.Resources.palette
        Me.sMtFBackColor7.Location = New System.Drawing.Point(371, 101)
        Me.sMtFBackColor7.Name = "sMtFBackColor7"
        Me.sMtFBackColor7.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor7.TabIndex = 1834
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor7, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del T" & _
                "rasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor7.UseVisualStyleBackColor = False
        '
        'sMtFontColor7
        '
        Me.sMtFontColor7.AllowDrop = True
        Me.sMtFontColor7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor7.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor7.FlatAppearance.BorderSize = 0
        Me.sMtFontColor7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor7.Image = My.Resources.Resources.palette
        Me.sMtFontColor7.Location = New System.Drawing.Point(302, 101)
        Me.sMtFontColor7.Name = "sMtFontColor7"
        Me.sMtFontColor7.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor7.TabIndex = 1835
        Me.ToolTip2.SetToolTip(Me.sMtFontColor7, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor7.UseVisualStyleBackColor = False
        '
        'sMtFontSize6
        '
        Me.sMtFontSize6.AllowDrop = True
        Me.sMtFontSize6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize6.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize6.FlatAppearance.BorderSize = 0
        Me.sMtFontSize6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize6.Image = My.Resources.Resources.font
        Me.sMtFontSize6.Location = New System.Drawing.Point(440, 70)
        Me.sMtFontSize6.Name = "sMtFontSize6"
        Me.sMtFontSize6.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize6.TabIndex = 1832
        Me.ToolTip2.SetToolTip(Me.sMtFontSize6, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / C" & _
                "olor.")
        Me.sMtFontSize6.UseVisualStyleBackColor = False
        '
        'sMtFBackColor6
        '
        Me.sMtFBackColor6.AllowDrop = True
        Me.sMtFBackColor6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor6.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor6.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor6.Image = My.Resources.Resources.palette
        Me.sMtFBackColor6.Location = New System.Drawing.Point(371, 70)
        Me.sMtFBackColor6.Name = "sMtFBackColor6"
        Me.sMtFBackColor6.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor6.TabIndex = 1833
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor6, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del T" & _
                "rasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor6.UseVisualStyleBackColor = False
        '
        'sMtFontColor6
        '
        Me.sMtFontColor6.AllowDrop = True
        Me.sMtFontColor6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor6.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor6.FlatAppearance.BorderSize = 0
        Me.sMtFontColor6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor6.Image = My.Resources.Resources.palette
        Me.sMtFontColor6.Location = New System.Drawing.Point(302, 70)
        Me.sMtFontColor6.Name = "sMtFontColor6"
        Me.sMtFontColor6.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor6.TabIndex = 1834
        Me.ToolTip2.SetToolTip(Me.sMtFontColor6, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor6.UseVisualStyleBackColor = False
        '
        'mTextTime8
        '
        Me.mTextTime8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime8.ForeColor = System.Drawing.Color.Black
        Me.mTextTime8.Location = New System.Drawing.Point(494, 131)
        Me.mTextTime8.MaxLength = 6
        Me.mTextTime8.Name = "mTextTime8"
        Me.mTextTime8.Size = New System.Drawing.Size(45, 20)
        Me.mTextTime8.TabIndex = 1239
        Me.mTextTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime8, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label633
        '
        Me.Label633.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label633.AutoSize = True
        Me.Label633.BackColor = System.Drawing.Color.Transparent
        Me.Label633.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label633.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.ForeColor = System.Drawing.Color.White
        Me.Label633.Location = New System.Drawing.Point(706, 3)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(36, 26)
        Me.Label633.TabIndex = 1863
        Me.Label633.Text = "Action" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        '
        'sMtFontSize5
        '
        Me.sMtFontSize5.AllowDrop = True
        Me.sMtFontSize5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize5.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize5.FlatAppearance.BorderSize = 0
        Me.sMtFontSize5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize5.Image = My.Resources.Resources.font
        Me.sMtFontSize5.Location = New System.Drawing.Point(440, 39)
        Me.sMtFontSize5.Name = "sMtFontSize5"
        Me.sMtFontSize5.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize5.TabIndex = 1784
        Me.ToolTip2.SetToolTip(Me.sMtFontSize5, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / C" & _
                "olor.")
        Me.sMtFontSize5.UseVisualStyleBackColor = False
        '
        'sMtFontColor5
        '
        Me.sMtFontColor5.AllowDrop = True
        Me.sMtFontColor5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontColor5.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontColor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontColor5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontColor5.FlatAppearance.BorderSize = 0
        Me.sMtFontColor5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontColor5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontColor5.Image = My.Resources.Resources.palette
        Me.sMtFontColor5.Location = New System.Drawing.Point(302, 39)
        Me.sMtFontColor5.Name = "sMtFontColor5"
        Me.sMtFontColor5.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontColor5.TabIndex = 1778
        Me.ToolTip2.SetToolTip(Me.sMtFontColor5, "Cambiar / Guardar el estilo del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / Color.")
        Me.sMtFontColor5.UseVisualStyleBackColor = False
        '
        'sMtFBackColor5
        '
        Me.sMtFBackColor5.AllowDrop = True
        Me.sMtFBackColor5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFBackColor5.BackColor = System.Drawing.Color.Transparent
        Me.sMtFBackColor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFBackColor5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFBackColor5.FlatAppearance.BorderSize = 0
        Me.sMtFBackColor5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFBackColor5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFBackColor5.Image = My.Resources.Resources.palette
        Me.sMtFBackColor5.Location = New System.Drawing.Point(371, 39)
        Me.sMtFBackColor5.Name = "sMtFBackColor5"
        Me.sMtFBackColor5.Size = New System.Drawing.Size(16, 16)
        Me.sMtFBackColor5.TabIndex = 1783
        Me.ToolTip2.SetToolTip(Me.sMtFBackColor5, "Change / Save the text  background color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar / Guardar el Color del T" & _
                "rasfondo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del texto.")
        Me.sMtFBackColor5.UseVisualStyleBackColor = False
        '
        'mTextInput5
        '
        Me.mTextInput5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput5.BackColor = System.Drawing.Color.White
        Me.mTextInput5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput5.ForeColor = System.Drawing.Color.Black
        Me.mTextInput5.Location = New System.Drawing.Point(73, 36)
        Me.mTextInput5.Name = "mTextInput5"
        Me.mTextInput5.Size = New System.Drawing.Size(130, 21)
        Me.mTextInput5.TabIndex = 1233
        Me.mTextInput5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput5, "Entrar texto aquí.")
        '
        'mTextInput6
        '
        Me.mTextInput6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput6.BackColor = System.Drawing.Color.White
        Me.mTextInput6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput6.ForeColor = System.Drawing.Color.Black
        Me.mTextInput6.Location = New System.Drawing.Point(73, 67)
        Me.mTextInput6.Name = "mTextInput6"
        Me.mTextInput6.Size = New System.Drawing.Size(130, 21)
        Me.mTextInput6.TabIndex = 1235
        Me.mTextInput6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput6, "Entrar texto aquí.")
        '
        'mTextInput7
        '
        Me.mTextInput7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput7.BackColor = System.Drawing.Color.White
        Me.mTextInput7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput7.ForeColor = System.Drawing.Color.Black
        Me.mTextInput7.Location = New System.Drawing.Point(73, 98)
        Me.mTextInput7.Name = "mTextInput7"
        Me.mTextInput7.Size = New System.Drawing.Size(130, 21)
        Me.mTextInput7.TabIndex = 1236
        Me.mTextInput7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput7, "Entrar texto aquí.")
        '
        'mTextInput8
        '
        Me.mTextInput8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextInput8.BackColor = System.Drawing.Color.White
        Me.mTextInput8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextInput8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextInput8.ForeColor = System.Drawing.Color.Black
        Me.mTextInput8.Location = New System.Drawing.Point(73, 131)
        Me.mTextInput8.Name = "mTextInput8"
        Me.mTextInput8.Size = New System.Drawing.Size(130, 21)
        Me.mTextInput8.TabIndex = 1237
        Me.mTextInput8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextInput8, "Entrar texto aquí.")
        '
        'Label629
        '
        Me.Label629.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label629.AutoSize = True
        Me.Label629.BackColor = System.Drawing.Color.Transparent
        Me.Label629.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label629.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label629.Location = New System.Drawing.Point(777, 3)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(41, 26)
        Me.Label629.TabIndex = 1862
        Me.Label629.Text = "Actions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menu"
        '
        'mTextTime5
        '
        Me.mTextTime5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime5.ForeColor = System.Drawing.Color.Black
        Me.mTextTime5.Location = New System.Drawing.Point(494, 37)
        Me.mTextTime5.MaxLength = 6
        Me.mTextTime5.Name = "mTextTime5"
        Me.mTextTime5.Size = New System.Drawing.Size(45, 20)
        Me.mTextTime5.TabIndex = 1238
        Me.mTextTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime5, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mTextTime6
        '
        Me.mTextTime6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime6.ForeColor = System.Drawing.Color.Black
        Me.mTextTime6.Location = New System.Drawing.Point(494, 68)
        Me.mTextTime6.MaxLength = 6
        Me.mTextTime6.Name = "mTextTime6"
        Me.mTextTime6.Size = New System.Drawing.Size(45, 20)
        Me.mTextTime6.TabIndex = 1239
        Me.mTextTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime6, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mTextTime7
        '
        Me.mTextTime7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mTextTime7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.mTextTime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTextTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTextTime7.ForeColor = System.Drawing.Color.Black
        Me.mTextTime7.Location = New System.Drawing.Point(494, 99)
        Me.mTextTime7.MaxLength = 6
        Me.mTextTime7.Name = "mTextTime7"
        Me.mTextTime7.Size = New System.Drawing.Size(45, 20)
        Me.mTextTime7.TabIndex = 1238
        Me.mTextTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mTextTime7, "Entrar el tiempo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sequencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'sMtFontSize8
        '
        Me.sMtFontSize8.AllowDrop = True
        Me.sMtFontSize8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sMtFontSize8.BackColor = System.Drawing.Color.Transparent
        Me.sMtFontSize8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sMtFontSize8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sMtFontSize8.FlatAppearance.BorderSize = 0
        Me.sMtFontSize8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sMtFontSize8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMtFontSize8.Image = My.Resources.Resources.font
        Me.sMtFontSize8.Location = New System.Drawing.Point(440, 133)
        Me.sMtFontSize8.Name = "sMtFontSize8"
        Me.sMtFontSize8.Size = New System.Drawing.Size(16, 16)
        Me.sMtFontSize8.TabIndex = 1831
        Me.ToolTip2.SetToolTip(Me.sMtFontSize8, "Cambiar / Guardar el tamaño del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto / C" & _
                "olor.")
        Me.sMtFontSize8.UseVisualStyleBackColor = False
        '
        'MtVlabelChk5
        '
        Me.MtVlabelChk5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk5.AutoSize = True
        Me.MtVlabelChk5.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk5.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk5.Location = New System.Drawing.Point(580, 41)
        Me.MtVlabelChk5.Name = "MtVlabelChk5"
        Me.MtVlabelChk5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MtVlabelChk5.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk5.TabIndex = 1849
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk5, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk5.UseVisualStyleBackColor = False
        '
        'MtVlabelChk6
        '
        Me.MtVlabelChk6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk6.AutoSize = True
        Me.MtVlabelChk6.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk6.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk6.Location = New System.Drawing.Point(580, 72)
        Me.MtVlabelChk6.Name = "MtVlabelChk6"
        Me.MtVlabelChk6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MtVlabelChk6.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk6.TabIndex = 1847
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk6, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk6.UseVisualStyleBackColor = False
        '
        'MtVlabelChk7
        '
        Me.MtVlabelChk7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk7.AutoSize = True
        Me.MtVlabelChk7.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk7.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk7.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk7.Location = New System.Drawing.Point(580, 103)
        Me.MtVlabelChk7.Name = "MtVlabelChk7"
        Me.MtVlabelChk7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MtVlabelChk7.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk7.TabIndex = 1848
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk7, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk7.UseVisualStyleBackColor = False
        '
        'MtVlabelChk8
        '
        Me.MtVlabelChk8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MtVlabelChk8.AutoSize = True
        Me.MtVlabelChk8.BackColor = System.Drawing.Color.Black
        Me.MtVlabelChk8.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.MtVlabelChk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MtVlabelChk8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtVlabelChk8.ForeColor = System.Drawing.Color.White
        Me.MtVlabelChk8.Location = New System.Drawing.Point(580, 136)
        Me.MtVlabelChk8.Name = "MtVlabelChk8"
        Me.MtVlabelChk8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MtVlabelChk8.Size = New System.Drawing.Size(12, 11)
        Me.MtVlabelChk8.TabIndex = 1853
        Me.ToolTip2.SetToolTip(Me.MtVlabelChk8, "Ver el texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MtVlabelChk8.UseVisualStyleBackColor = False
        '
        'BouncingT6
        '
        Me.BouncingT6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT6.AutoSize = True
        Me.BouncingT6.BackColor = System.Drawing.Color.Black
        Me.BouncingT6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT6.ForeColor = System.Drawing.Color.White
        Me.BouncingT6.Location = New System.Drawing.Point(649, 72)
        Me.BouncingT6.Name = "BouncingT6"
        Me.BouncingT6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BouncingT6.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT6.TabIndex = 1864
        Me.ToolTip2.SetToolTip(Me.BouncingT6, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT6.UseVisualStyleBackColor = False
        '
        'BouncingT7
        '
        Me.BouncingT7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT7.AutoSize = True
        Me.BouncingT7.BackColor = System.Drawing.Color.Black
        Me.BouncingT7.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT7.ForeColor = System.Drawing.Color.White
        Me.BouncingT7.Location = New System.Drawing.Point(649, 103)
        Me.BouncingT7.Name = "BouncingT7"
        Me.BouncingT7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BouncingT7.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT7.TabIndex = 1864
        Me.ToolTip2.SetToolTip(Me.BouncingT7, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT7.UseVisualStyleBackColor = False
        '
        'BouncingT8
        '
        Me.BouncingT8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT8.AutoSize = True
        Me.BouncingT8.BackColor = System.Drawing.Color.Black
        Me.BouncingT8.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT8.ForeColor = System.Drawing.Color.White
        Me.BouncingT8.Location = New System.Drawing.Point(649, 136)
        Me.BouncingT8.Name = "BouncingT8"
        Me.BouncingT8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BouncingT8.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT8.TabIndex = 1865
        Me.ToolTip2.SetToolTip(Me.BouncingT8, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BouncingT8.UseVisualStyleBackColor = False
        '
        'BouncingT5
        '
        Me.BouncingT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BouncingT5.AutoSize = True
        Me.BouncingT5.BackColor = System.Drawing.Color.Black
        Me.BouncingT5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.BouncingT5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BouncingT5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BouncingT5.ForeColor = System.Drawing.Color.White
        Me.BouncingT5.Location = New System.Drawing.Point(649, 41)
        Me.BouncingT5.Name = "BouncingT5"
        Me.BouncingT5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BouncingT5.Size = New System.Drawing.Size(12, 11)
        Me.BouncingT5.TabIndex = 1863
        Me.ToolTip2.SetToolTip(Me.BouncingT5, "Activar texto en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "movimiento.")
        Me.BouncingT5.UseVisualStyleBackColor = False
        '
        'Label628
        '
        Me.Label628.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label628.AutoSize = True
        Me.Label628.BackColor = System.Drawing.Color.Transparent
        Me.Label628.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label628.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.ForeColor = System.Drawing.Color.White
        Me.Label628.Location = New System.Drawing.Point(626, 3)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(58, 26)
        Me.Label628.TabIndex = 1661
        Me.Label628.Text = "Activate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movement"
        '
        'gotoAmnu2a
        '
        Me.gotoAmnu2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu2a.FlatAppearance.BorderSize = 0
        Me.gotoAmnu2a.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu2a.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu2a.Location = New System.Drawing.Point(789, 70)
        Me.gotoAmnu2a.Name = "gotoAmnu2a"
        Me.gotoAmnu2a.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu2a.TabIndex = 1869
        Me.ToolTip2.SetToolTip(Me.gotoAmnu2a, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar e" & _
                "l Menú de Acciones.")
        Me.gotoAmnu2a.UseVisualStyleBackColor = True
        '
        'gotoAmnu2b
        '
        Me.gotoAmnu2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu2b.FlatAppearance.BorderSize = 0
        Me.gotoAmnu2b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu2b.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu2b.Location = New System.Drawing.Point(789, 101)
        Me.gotoAmnu2b.Name = "gotoAmnu2b"
        Me.gotoAmnu2b.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu2b.TabIndex = 1870
        Me.ToolTip2.SetToolTip(Me.gotoAmnu2b, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar e" & _
                "l Menú de Acciones.")
        Me.gotoAmnu2b.UseVisualStyleBackColor = True
        '
        'gotoAmnu2c
        '
        Me.gotoAmnu2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gotoAmnu2c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gotoAmnu2c.FlatAppearance.BorderSize = 0
        Me.gotoAmnu2c.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gotoAmnu2c.Image = My.Resources.Resources.application_lightning
        Me.gotoAmnu2c.Location = New System.Drawing.Point(789, 133)
        Me.gotoAmnu2c.Name = "gotoAmnu2c"
        Me.gotoAmnu2c.Size = New System.Drawing.Size(16, 16)
        Me.gotoAmnu2c.TabIndex = 1871
        Me.ToolTip2.SetToolTip(Me.gotoAmnu2c, "Load Actions Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar e" & _
                "l Menú de Acciones.")
        Me.gotoAmnu2c.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        Me.TabPage32.BackColor = System.Drawing.Color.Black
        Me.TabPage32.Controls.Add(Me.TableLayoutPanel44)
        Me.TabPage32.ForeColor = System.Drawing.Color.White
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(845, 163)
        Me.TabPage32.TabIndex = 9
        Me.TabPage32.Text = "Web Browser Movement Options"
        Me.ToolTip1.SetToolTip(Me.TabPage32, "Movimientos de Navegadores.")
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel44.ColumnCount = 7
    End Sub
End Class
