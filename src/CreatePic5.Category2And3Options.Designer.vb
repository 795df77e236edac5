Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton29.ForeColor = System.Drawing.Color.White
        Me.RadioButton29.Location = New System.Drawing.Point(157, 124)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton29.TabIndex = 28
        Me.RadioButton29.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton29, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton30.ForeColor = System.Drawing.Color.White
        Me.RadioButton30.Location = New System.Drawing.Point(157, 141)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton30.TabIndex = 29
        Me.RadioButton30.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton30, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RemoveOnePic
        '
        Me.RemoveOnePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveOnePic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RemoveOnePic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveOnePic.Image = Global.PELNELIA.My.Resources.Resources.symbol_delete
        Me.RemoveOnePic.Location = New System.Drawing.Point(277, 5)
        Me.RemoveOnePic.Name = "RemoveOnePic"
        Me.RemoveOnePic.Size = New System.Drawing.Size(18, 23)
        Me.RemoveOnePic.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.RemoveOnePic, "Pelnelia to Remove Current Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Remover la Diapositiv" & _
        "a Corriente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RemoveOnePic.UseVisualStyleBackColor = True
        '
        'RemoveAllPics
        '
        Me.RemoveAllPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllPics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RemoveAllPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveAllPics.Image = Global.PELNELIA.My.Resources.Resources.delete2
        Me.RemoveAllPics.Location = New System.Drawing.Point(5, 5)
        Me.RemoveAllPics.Name = "RemoveAllPics"
        Me.RemoveAllPics.Size = New System.Drawing.Size(17, 23)
        Me.RemoveAllPics.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.RemoveAllPics, "Pelnelia to Remove All Slides." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Remover Todas las Di" & _
        "apositivas.")
        Me.RemoveAllPics.UseVisualStyleBackColor = True
        '
        'PreviousPic
        '
        Me.PreviousPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousPic.Image = Global.PELNELIA.My.Resources.Resources.arrow_left2
        Me.PreviousPic.Location = New System.Drawing.Point(3, 3)
        Me.PreviousPic.Name = "PreviousPic"
        Me.PreviousPic.Size = New System.Drawing.Size(11, 253)
        Me.PreviousPic.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.PreviousPic, "Pelnelia to Go to Previous Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Diapositiva A" & _
        "nterior.")
        Me.PreviousPic.UseVisualStyleBackColor = True
        '
        'NextPic
        '
        Me.NextPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextPic.Image = Global.PELNELIA.My.Resources.Resources.arrow_right2
        Me.NextPic.Location = New System.Drawing.Point(3, 3)
        Me.NextPic.Name = "NextPic"
        Me.NextPic.Size = New System.Drawing.Size(12, 253)
        Me.NextPic.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextPic, "Pelnelia to Go to Next Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Diapositiva S" & _
        "iguiente.")
        Me.NextPic.UseVisualStyleBackColor = True
        '
        'PictureSlides
        '
        Me.PictureSlides.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureSlides.AutoSize = True
        Me.PictureSlides.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureSlides.ForeColor = System.Drawing.Color.White
        Me.PictureSlides.Location = New System.Drawing.Point(149, 2)
        Me.PictureSlides.Name = "PictureSlides"
        Me.PictureSlides.Size = New System.Drawing.Size(0, 29)
        Me.PictureSlides.TabIndex = 1256
        Me.ToolTip1.SetToolTip(Me.PictureSlides, "Slides Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Diapositivas.")
        '
        'RadioButton31
        '
        Me.RadioButton31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton31.ForeColor = System.Drawing.Color.White
        Me.RadioButton31.Location = New System.Drawing.Point(26, 4)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton31, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton32.ForeColor = System.Drawing.Color.White
        Me.RadioButton32.Location = New System.Drawing.Point(26, 21)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton32, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton33.ForeColor = System.Drawing.Color.White
        Me.RadioButton33.Location = New System.Drawing.Point(26, 38)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton33.TabIndex = 2
        Me.RadioButton33.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton33, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton34.ForeColor = System.Drawing.Color.White
        Me.RadioButton34.Location = New System.Drawing.Point(26, 55)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton34.TabIndex = 3
        Me.RadioButton34.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton34, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton35.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton35.ForeColor = System.Drawing.Color.White
        Me.RadioButton35.Location = New System.Drawing.Point(26, 72)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton35.TabIndex = 4
        Me.RadioButton35.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton35, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton36.ForeColor = System.Drawing.Color.White
        Me.RadioButton36.Location = New System.Drawing.Point(26, 89)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton36.TabIndex = 5
        Me.RadioButton36.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton36, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton37.ForeColor = System.Drawing.Color.White
        Me.RadioButton37.Location = New System.Drawing.Point(26, 106)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton37.TabIndex = 6
        Me.RadioButton37.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton37, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton38.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton38.ForeColor = System.Drawing.Color.White
        Me.RadioButton38.Location = New System.Drawing.Point(26, 123)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton38.TabIndex = 7
        Me.RadioButton38.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton38, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton39.ForeColor = System.Drawing.Color.White
        Me.RadioButton39.Location = New System.Drawing.Point(26, 140)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton39.TabIndex = 8
        Me.RadioButton39.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton39, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton40.ForeColor = System.Drawing.Color.White
        Me.RadioButton40.Location = New System.Drawing.Point(26, 160)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton40.TabIndex = 9
        Me.RadioButton40.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton40, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton41.ForeColor = System.Drawing.Color.White
        Me.RadioButton41.Location = New System.Drawing.Point(91, 4)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton41.TabIndex = 10
        Me.RadioButton41.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton41, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton42.ForeColor = System.Drawing.Color.White
        Me.RadioButton42.Location = New System.Drawing.Point(91, 21)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton42.TabIndex = 11
        Me.RadioButton42.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton42, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton43.ForeColor = System.Drawing.Color.White
        Me.RadioButton43.Location = New System.Drawing.Point(91, 38)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton43.TabIndex = 12
        Me.RadioButton43.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton43, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton44.ForeColor = System.Drawing.Color.White
        Me.RadioButton44.Location = New System.Drawing.Point(91, 55)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton44.TabIndex = 13
        Me.RadioButton44.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton44, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton45.ForeColor = System.Drawing.Color.White
        Me.RadioButton45.Location = New System.Drawing.Point(91, 72)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton45.TabIndex = 14
        Me.RadioButton45.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton45, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton46.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton46.ForeColor = System.Drawing.Color.White
        Me.RadioButton46.Location = New System.Drawing.Point(91, 89)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton46.TabIndex = 15
        Me.RadioButton46.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton46, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton47.ForeColor = System.Drawing.Color.White
        Me.RadioButton47.Location = New System.Drawing.Point(91, 106)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton47.TabIndex = 16
        Me.RadioButton47.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton47, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton48.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton48.ForeColor = System.Drawing.Color.White
        Me.RadioButton48.Location = New System.Drawing.Point(91, 123)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton48.TabIndex = 17
        Me.RadioButton48.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton48, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton49.ForeColor = System.Drawing.Color.White
        Me.RadioButton49.Location = New System.Drawing.Point(91, 140)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton49.TabIndex = 18
        Me.RadioButton49.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton49, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton50.ForeColor = System.Drawing.Color.White
        Me.RadioButton50.Location = New System.Drawing.Point(91, 160)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton50.TabIndex = 19
        Me.RadioButton50.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton50, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton51.ForeColor = System.Drawing.Color.White
        Me.RadioButton51.Location = New System.Drawing.Point(157, 4)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton51.TabIndex = 20
        Me.RadioButton51.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton51, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton52.ForeColor = System.Drawing.Color.White
        Me.RadioButton52.Location = New System.Drawing.Point(157, 21)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton52.TabIndex = 21
        Me.RadioButton52.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton52, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton53.ForeColor = System.Drawing.Color.White
        Me.RadioButton53.Location = New System.Drawing.Point(157, 38)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton53.TabIndex = 22
        Me.RadioButton53.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton53, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton54.ForeColor = System.Drawing.Color.White
        Me.RadioButton54.Location = New System.Drawing.Point(157, 55)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton54.TabIndex = 23
        Me.RadioButton54.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton54, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton55.ForeColor = System.Drawing.Color.White
        Me.RadioButton55.Location = New System.Drawing.Point(157, 72)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton55.TabIndex = 24
        Me.RadioButton55.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton55, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton56.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton56.ForeColor = System.Drawing.Color.White
        Me.RadioButton56.Location = New System.Drawing.Point(157, 89)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton56.TabIndex = 25
        Me.RadioButton56.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton56, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton57.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton57.ForeColor = System.Drawing.Color.White
        Me.RadioButton57.Location = New System.Drawing.Point(157, 106)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton57.TabIndex = 26
        Me.RadioButton57.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton57, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton58.ForeColor = System.Drawing.Color.White
        Me.RadioButton58.Location = New System.Drawing.Point(157, 123)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton58.TabIndex = 27
        Me.RadioButton58.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton58, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton59.ForeColor = System.Drawing.Color.White
        Me.RadioButton59.Location = New System.Drawing.Point(157, 140)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton59.TabIndex = 28
        Me.RadioButton59.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton59, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton60.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton60.ForeColor = System.Drawing.Color.White
        Me.RadioButton60.Location = New System.Drawing.Point(157, 160)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton60.TabIndex = 29
        Me.RadioButton60.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton60, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton61.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton61.ForeColor = System.Drawing.Color.White
        Me.RadioButton61.Location = New System.Drawing.Point(19, 4)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton61.TabIndex = 0
        Me.RadioButton61.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton61, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton62.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton62.ForeColor = System.Drawing.Color.White
        Me.RadioButton62.Location = New System.Drawing.Point(19, 14)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton62.TabIndex = 1
        Me.RadioButton62.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton62, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton63.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton63.ForeColor = System.Drawing.Color.White
        Me.RadioButton63.Location = New System.Drawing.Point(19, 24)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton63.TabIndex = 2
        Me.RadioButton63.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton63, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton64.ForeColor = System.Drawing.Color.White
        Me.RadioButton64.Location = New System.Drawing.Point(19, 34)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton64.TabIndex = 3
        Me.RadioButton64.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton64, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton65.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton65.ForeColor = System.Drawing.Color.White
        Me.RadioButton65.Location = New System.Drawing.Point(19, 44)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton65.TabIndex = 4
        Me.RadioButton65.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton65, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton66.ForeColor = System.Drawing.Color.White
        Me.RadioButton66.Location = New System.Drawing.Point(19, 54)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton66.TabIndex = 5
        Me.RadioButton66.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton66, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton67.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton67.ForeColor = System.Drawing.Color.White
        Me.RadioButton67.Location = New System.Drawing.Point(19, 64)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton67.TabIndex = 6
        Me.RadioButton67.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton67, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton68.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton68.ForeColor = System.Drawing.Color.White
        Me.RadioButton68.Location = New System.Drawing.Point(19, 74)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton68.TabIndex = 7
        Me.RadioButton68.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton68, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton69.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton69.ForeColor = System.Drawing.Color.White
        Me.RadioButton69.Location = New System.Drawing.Point(19, 84)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton69.TabIndex = 8
        Me.RadioButton69.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton69, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton70.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton70.ForeColor = System.Drawing.Color.White
        Me.RadioButton70.Location = New System.Drawing.Point(19, 94)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(13, 11)
        Me.RadioButton70.TabIndex = 9
        Me.RadioButton70.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton70, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        Me.RadioButton71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton71.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton71.ForeColor = System.Drawing.Color.White
        Me.RadioButton71.Location = New System.Drawing.Point(69, 4)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton71.TabIndex = 10
        Me.RadioButton71.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton71, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton72.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton72.ForeColor = System.Drawing.Color.White
        Me.RadioButton72.Location = New System.Drawing.Point(69, 14)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton72.TabIndex = 11
        Me.RadioButton72.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton72, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton73.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton73.ForeColor = System.Drawing.Color.White
        Me.RadioButton73.Location = New System.Drawing.Point(69, 24)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton73.TabIndex = 12
        Me.RadioButton73.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton73, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton74.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton74.ForeColor = System.Drawing.Color.White
        Me.RadioButton74.Location = New System.Drawing.Point(69, 34)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton74.TabIndex = 13
        Me.RadioButton74.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton74, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton75.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton75.ForeColor = System.Drawing.Color.White
        Me.RadioButton75.Location = New System.Drawing.Point(69, 44)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton75.TabIndex = 14
        Me.RadioButton75.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton75, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton76.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton76.ForeColor = System.Drawing.Color.White
        Me.RadioButton76.Location = New System.Drawing.Point(69, 54)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton76.TabIndex = 15
        Me.RadioButton76.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton76, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton77.ForeColor = System.Drawing.Color.White
        Me.RadioButton77.Location = New System.Drawing.Point(69, 64)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton77.TabIndex = 16
        Me.RadioButton77.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton77, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton78.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton78.ForeColor = System.Drawing.Color.White
        Me.RadioButton78.Location = New System.Drawing.Point(69, 74)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton78.TabIndex = 17
        Me.RadioButton78.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton78, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton79.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton79.ForeColor = System.Drawing.Color.White
        Me.RadioButton79.Location = New System.Drawing.Point(69, 84)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton79.TabIndex = 18
        Me.RadioButton79.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton79, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton80.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton80.ForeColor = System.Drawing.Color.White
        Me.RadioButton80.Location = New System.Drawing.Point(69, 94)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(13, 11)
        Me.RadioButton80.TabIndex = 19
        Me.RadioButton80.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton80, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'RadioButton81
        '
        Me.RadioButton81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton81.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton81.ForeColor = System.Drawing.Color.White
        Me.RadioButton81.Location = New System.Drawing.Point(121, 4)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton81.TabIndex = 20
        Me.RadioButton81.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton81, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton82.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton82.ForeColor = System.Drawing.Color.White
        Me.RadioButton82.Location = New System.Drawing.Point(121, 14)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton82.TabIndex = 21
        Me.RadioButton82.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton82, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton83.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton83.ForeColor = System.Drawing.Color.White
        Me.RadioButton83.Location = New System.Drawing.Point(121, 24)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton83.TabIndex = 22
        Me.RadioButton83.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton83, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton84.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton84.ForeColor = System.Drawing.Color.White
        Me.RadioButton84.Location = New System.Drawing.Point(121, 34)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton84.TabIndex = 23
        Me.RadioButton84.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton84, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opci" & _
        "ón.")
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton85.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton85.ForeColor = System.Drawing.Color.White
        Me.RadioButton85.Location = New System.Drawing.Point(121, 44)
        Me.RadioButton85.Name = "RadioButton85"
    End Sub

End Class
