Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart79()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        'favoriteS19
        '
        Me.favoriteS19.Visible = False
        '
        'favoriteS20
        '
        Me.favoriteS20.AutoEllipsis = True
        Me.favoriteS20.AutoSize = True
        Me.favoriteS20.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS20.ForeColor = System.Drawing.Color.White
        Me.favoriteS20.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS20.Name = "favoriteS20"
        Me.favoriteS20.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS20.TabIndex = 1705
        Me.favoriteS20.Text = "SNG20"
        Me.favoriteS20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS20, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS20.Visible = False
        '
        'favoriteS21
        '
        Me.favoriteS21.AutoEllipsis = True
        Me.favoriteS21.AutoSize = True
        Me.favoriteS21.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS21.ForeColor = System.Drawing.Color.White
        Me.favoriteS21.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS21.Name = "favoriteS21"
        Me.favoriteS21.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS21.TabIndex = 1706
        Me.favoriteS21.Text = "SNG21"
        Me.favoriteS21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS21, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS21.Visible = False
        '
        'favoriteS22
        '
        Me.favoriteS22.AutoEllipsis = True
        Me.favoriteS22.AutoSize = True
        Me.favoriteS22.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS22.ForeColor = System.Drawing.Color.White
        Me.favoriteS22.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS22.Name = "favoriteS22"
        Me.favoriteS22.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS22.TabIndex = 1707
        Me.favoriteS22.Text = "SNG22"
        Me.favoriteS22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS22, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS22.Visible = False
        '
        'favoriteS23
        '
        Me.favoriteS23.AutoEllipsis = True
        Me.favoriteS23.AutoSize = True
        Me.favoriteS23.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS23.ForeColor = System.Drawing.Color.White
        Me.favoriteS23.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS23.Name = "favoriteS23"
        Me.favoriteS23.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS23.TabIndex = 1708
        Me.favoriteS23.Text = "SNG23"
        Me.favoriteS23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS23, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS23.Visible = False
        '
        'favoriteS24
        '
        Me.favoriteS24.AutoEllipsis = True
        Me.favoriteS24.AutoSize = True
        Me.favoriteS24.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS24.ForeColor = System.Drawing.Color.White
        Me.favoriteS24.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS24.Name = "favoriteS24"
        Me.favoriteS24.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS24.TabIndex = 1709
        Me.favoriteS24.Text = "SNG24"
        Me.favoriteS24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS24, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS24.Visible = False
        '
        'favoriteS25
        '
        Me.favoriteS25.AutoEllipsis = True
        Me.favoriteS25.AutoSize = True
        Me.favoriteS25.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS25.ForeColor = System.Drawing.Color.White
        Me.favoriteS25.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS25.Name = "favoriteS25"
        Me.favoriteS25.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS25.TabIndex = 1710
        Me.favoriteS25.Text = "SNG25"
        Me.favoriteS25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS25, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS25.Visible = False
        '
        'favoriteS26
        '
        Me.favoriteS26.AutoEllipsis = True
        Me.favoriteS26.AutoSize = True
        Me.favoriteS26.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS26.ForeColor = System.Drawing.Color.White
        Me.favoriteS26.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS26.Name = "favoriteS26"
        Me.favoriteS26.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS26.TabIndex = 1711
        Me.favoriteS26.Text = "SNG26"
        Me.favoriteS26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS26, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS26.Visible = False
        '
        'Timer315
        '
        Me.Timer315.Interval = 1000
        '
        'Timer316
        '
        Me.Timer316.Interval = 1000
        '
        'Timer317
        '
        Me.Timer317.Interval = 1000
        '
        'Timer318
        '
        Me.Timer318.Interval = 1000
        '
        'Timer319
        '
        Me.Timer319.Interval = 1000
        '
        'Timer320
        '
        Me.Timer320.Interval = 1000
        '
        'Timer321
        '
        Me.Timer321.Interval = 1000
        '
        'Timer322
        '
        Me.Timer322.Interval = 1000
        '
        'Timer323
        '
        Me.Timer323.Interval = 1000
        '
        'Timer324
        '
        Me.Timer324.Interval = 1000
        '
        'Timer325
        '
        Me.Timer325.Interval = 1000
        '
        'Timer326
        '
        Me.Timer326.Interval = 1000
        '
        'Timer327
        '
        Me.Timer327.Interval = 1000
        '
        'Timer328
        '
        Me.Timer328.Interval = 1000
        '
        'Timer329
        '
        Me.Timer329.Interval = 1000
        '
        'Timer330
        '
        Me.Timer330.Interval = 1000
        '
        'Timer331
        '
        Me.Timer331.Interval = 1000
        '
        'Timer332
        '
        Me.Timer332.Interval = 1
        '
        'Timer333
        '
        Me.Timer333.Interval = 1
        '
        'Timer334
        '
        Me.Timer334.Interval = 1
        '
        'Timer335
        '
        Me.Timer335.Interval = 1
        '
        'Timer336
        '
        Me.Timer336.Interval = 1
        '
        'Timer337
        '
        Me.Timer337.Interval = 1
        '
        'Timer338
        '
        Me.Timer338.Interval = 1
        '
        'Timer339
        '
        Me.Timer339.Interval = 1
        '
        'Timer340
        '
        Me.Timer340.Interval = 1
        '
        'Timer341
        '
        Me.Timer341.Interval = 1
        '
        'Timer342
        '
        Me.Timer342.Interval = 1
        '
        'Timer343
        '
        Me.Timer343.Interval = 1
        '
        'Timer344
        '
        Me.Timer344.Interval = 1
        '
        'Timer345
        '
        Me.Timer345.Interval = 1
        '
        'Timer346
        '
        Me.Timer346.Interval = 1
        '
        'Timer347
        '
        Me.Timer347.Interval = 1
        '
        'Timer348
        '
        Me.Timer348.Interval = 1
        '
        'Timer349
        '
        Me.Timer349.Interval = 1
        '
        'Timer350
        '
        Me.Timer350.Interval = 1
        '
        'Timer351
        '
        Me.Timer351.Interval = 1
        '
        'Timer352
        '
        Me.Timer352.Interval = 1000
        '
        'Timer353
        '
        Me.Timer353.Interval = 1000
        '
        'Timer354
        '
        Me.Timer354.Interval = 1000
        '
        'Timer355
        '
        Me.Timer355.Interval = 1000
        '
        'Timer356
        '
        Me.Timer356.Interval = 1000
        '
        'Timer357
        '
        Me.Timer357.Interval = 1000
        '
        'Timer358
        '
        Me.Timer358.Interval = 1000
        '
        'Timer359
        '
        Me.Timer359.Interval = 1000
        '
        'Timer360
        '
        Me.Timer360.Interval = 1000
        '
        'Timer361
        '
        Me.Timer361.Interval = 1000
        '
        'Timer362
        '
        Me.Timer362.Interval = 1000
        '
        'Timer363
        '
        Me.Timer363.Interval = 1
        '
        'Timer364
        '
        Me.Timer364.Interval = 1
        '
        'OpenFileDialog54
        '
        Me.OpenFileDialog54.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog54.Multiselect = True
        Me.OpenFileDialog54.Title = "Open List"
        '
        'OpenFileDialog55
        '
        Me.OpenFileDialog55.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog55.Multiselect = True
        Me.OpenFileDialog55.Title = "Open List"
        '
        'OpenFileDialog56
        '
        Me.OpenFileDialog56.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog56.Multiselect = True
        Me.OpenFileDialog56.Title = "Open List"
        '
        'OpenFileDialog57
        '
        Me.OpenFileDialog57.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog57.Multiselect = True
        Me.OpenFileDialog57.Title = "Open List"
        '
        'OpenFileDialog58
        '
        Me.OpenFileDialog58.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog58.Multiselect = True
        Me.OpenFileDialog58.Title = "Open List"
        '
        'OpenFileDialog59
        '
        Me.OpenFileDialog59.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog59.Multiselect = True
        Me.OpenFileDialog59.Title = "Open List"
        '
        'OpenFileDialog60
        '
        Me.OpenFileDialog60.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog60.Multiselect = True
        Me.OpenFileDialog60.Title = "Open List"
        '
        'OpenFileDialog61
        '
        Me.OpenFileDialog61.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog61.Multiselect = True
        Me.OpenFileDialog61.Title = "Open List"
        '
        'Timer365
        '
        Me.Timer365.Interval = 1000
        '
        'Timer366
        '
        Me.Timer366.Interval = 1000
        '
        'Timer367
        '
        Me.Timer367.Interval = 1000
        '
        'Timer368
        '
        Me.Timer368.Interval = 1
        '
        'Timer369
        '
        Me.Timer369.Interval = 1
        '
        'Timer370
        '
        Me.Timer370.Interval = 1000
        '
        'Timer371
        '
        Me.Timer371.Interval = 1
        '
        'Timer372
        '
        Me.Timer372.Interval = 1000
        '
        'Timer373
        '
        Me.Timer373.Interval = 1000
        '
        'Timer374
        '
        Me.Timer374.Interval = 1000
        '
        'Timer375
        '
        Me.Timer375.Interval = 1000
        '
        'Timer376
        '
        Me.Timer376.Interval = 1000
        '
        'Timer377
        '
        Me.Timer377.Interval = 1000
        '
        'Timer378
        '
        Me.Timer378.Interval = 1000
        '
        'Timer379
        '
        Me.Timer379.Interval = 1000
        '
        'Timer380
        '
        Me.Timer380.Interval = 1000
        '
        'Timer381
        '
        Me.Timer381.Interval = 1000
        '
        'Timer383
        '
        Me.Timer383.Interval = 1
        '
        'Timer384
        '
        Me.Timer384.Interval = 1
        '
        'Timer385
        '
        Me.Timer385.Interval = 1000
        '
        'Timer386
        '
        Me.Timer386.Interval = 1000
        '
        'Timer387
        '
        Me.Timer387.Interval = 1000
        '
        'Timer388
        '
        Me.Timer388.Interval = 10000
        '
        'OpenFileDialog62
        '
        Me.OpenFileDialog62.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog62.Multiselect = True
        Me.OpenFileDialog62.Title = "Load List / Cargar Listado"
        '
        'SaveFileDialog44
        '
        Me.SaveFileDialog44.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog44.Title = "Save List / Guardar Listado"
        '
        'OpenFileDialog63
        '
        Me.OpenFileDialog63.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog63.Multiselect = True
        Me.OpenFileDialog63.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog64
        '
        Me.OpenFileDialog64.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog64.Multiselect = True
        Me.OpenFileDialog64.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog65
        '
        Me.OpenFileDialog65.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog65.Multiselect = True
        Me.OpenFileDialog65.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog66
        '
        Me.OpenFileDialog66.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog66.Multiselect = True
        Me.OpenFileDialog66.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog67
        '
        Me.OpenFileDialog67.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog67.Multiselect = True
        Me.OpenFileDialog67.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog68
        '
        Me.OpenFileDialog68.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog68.Multiselect = True
        Me.OpenFileDialog68.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog69
        '
        Me.OpenFileDialog69.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog69.Multiselect = True
        Me.OpenFileDialog69.Title = "Load List / Cargar Listado"
        '
        'SaveFileDialog45
        '
        Me.SaveFileDialog45.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog45.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog46
        '
        Me.SaveFileDialog46.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog46.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog47
        '
        Me.SaveFileDialog47.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog47.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog48
        '
        Me.SaveFileDialog48.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog48.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog49
        '
        Me.SaveFileDialog49.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog49.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog50
        '
        Me.SaveFileDialog50.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog50.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog51
        '
        Me.SaveFileDialog51.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog51.Title = "Save List / Guardar Listado"
        '
        'cmplayer2
        '
        Me.cmplayer2.AllowDrop = True
        Me.cmplayer2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmplayer2.Enabled = True
        Me.cmplayer2.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer2.Name = "cmplayer2"
        Me.cmplayer2.OcxState = CType(resources.GetObject("cmplayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer2.Size = New System.Drawing.Size(45, 56)
        Me.cmplayer2.TabIndex = 3
        Me.cmplayer2.Visible = False
        '
        'cmplayer3
        '
        Me.cmplayer3.AllowDrop = True
        Me.cmplayer3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmplayer3.Enabled = True
        Me.cmplayer3.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer3.Name = "cmplayer3"
        Me.cmplayer3.OcxState = CType(resources.GetObject("cmplayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer3.Size = New System.Drawing.Size(71, 56)
        Me.cmplayer3.TabIndex = 447
        Me.cmplayer3.Visible = False
        '
        'cmplayer4
        '
        Me.cmplayer4.AllowDrop = True
        Me.cmplayer4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmplayer4.Enabled = True
        Me.cmplayer4.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer4.Name = "cmplayer4"
        Me.cmplayer4.OcxState = CType(resources.GetObject("cmplayer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer4.Size = New System.Drawing.Size(122, 56)
        Me.cmplayer4.TabIndex = 1198
        Me.cmplayer4.Visible = False
        '
        'cmplayer6
        '
        Me.cmplayer6.AllowDrop = True
        Me.cmplayer6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmplayer6.Enabled = True
        Me.cmplayer6.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer6.Name = "cmplayer6"
        Me.cmplayer6.OcxState = CType(resources.GetObject("cmplayer6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer6.Size = New System.Drawing.Size(169, 56)
        Me.cmplayer6.TabIndex = 449
        Me.cmplayer6.Visible = False
        '
        'cmplayer7
        '
        Me.cmplayer7.AllowDrop = True
        Me.cmplayer7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmplayer7.Enabled = True
        Me.cmplayer7.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer7.Name = "cmplayer7"
        Me.cmplayer7.OcxState = CType(resources.GetObject("cmplayer7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer7.Size = New System.Drawing.Size(180, 56)
        Me.cmplayer7.TabIndex = 453
        Me.cmplayer7.Visible = False
        '
        'cmplayer8
        '
        Me.cmplayer8.AllowDrop = True
        Me.cmplayer8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmplayer8.Enabled = True
        Me.cmplayer8.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer8.Name = "cmplayer8"
        Me.cmplayer8.OcxState = CType(resources.GetObject("cmplayer8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer8.Size = New System.Drawing.Size(201, 56)
        Me.cmplayer8.TabIndex = 1153
        Me.cmplayer8.Visible = False
        '
        'MainWebrowser
        '
        Me.MainWebrowser.Location = New System.Drawing.Point(0, 0)
        Me.MainWebrowser.MinimumSize = New System.Drawing.Size(16, 16)
        Me.MainWebrowser.Name = "MainWebrowser"
        Me.MainWebrowser.ScriptErrorsSuppressed = True
        Me.MainWebrowser.Size = New System.Drawing.Size(16, 16)
        Me.MainWebrowser.TabIndex = 1666
        Me.MainWebrowser.Visible = False
        '
        'MainMediaPlayer
        '
        Me.MainMediaPlayer.AllowDrop = True
        Me.MainMediaPlayer.Enabled = True
        Me.MainMediaPlayer.Location = New System.Drawing.Point(0, 0)
        Me.MainMediaPlayer.Name = "MainMediaPlayer"
        Me.MainMediaPlayer.OcxState = CType(resources.GetObject("MainMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MainMediaPlayer.Size = New System.Drawing.Size(0, 0)
        Me.MainMediaPlayer.TabIndex = 1667
        Me.MainMediaPlayer.Visible = False
        '
        'cmplayer5
        '
        Me.cmplayer5.AllowDrop = True
        Me.cmplayer5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmplayer5.Enabled = True
        Me.cmplayer5.Location = New System.Drawing.Point(0, 109)
        Me.cmplayer5.Name = "cmplayer5"
        Me.cmplayer5.OcxState = CType(resources.GetObject("cmplayer5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer5.Size = New System.Drawing.Size(157, 56)
        Me.cmplayer5.TabIndex = 1209
        Me.cmplayer5.Visible = False
        '
        'cmplayer1pno
        '
        Me.cmplayer1pno.AllowDrop = True
        Me.cmplayer1pno.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmplayer1pno.Enabled = True
        Me.cmplayer1pno.Location = New System.Drawing.Point(0, 25)
        Me.cmplayer1pno.Name = "cmplayer1pno"
        Me.cmplayer1pno.OcxState = CType(resources.GetObject("cmplayer1pno.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1pno.Size = New System.Drawing.Size(310, 10)
        Me.cmplayer1pno.TabIndex = 1198
        '
        'CPlayer
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(868, 772)
        Me.Controls.Add(Me.PlayerGroup1)
        Me.Controls.Add(Me.MainPictureChordM)
        Me.Controls.Add(Me.SearchOptPanel)
        Me.Controls.Add(Me.PlayYourNAssigSndsPanel)
        Me.Controls.Add(Me.PlayYourNamePanel)
        Me.Controls.Add(Me.LocationFuntionsPanel)
        Me.Controls.Add(Me.OptionsFillOptionsPanel)
        Me.Controls.Add(Me.SongFunctionPanel)
        Me.Controls.Add(Me.DesignSoundPanel)
        Me.Controls.Add(Me.PictureHoverPanel)
        Me.Controls.Add(Me.WebAndPicturesPanel)
        Me.Controls.Add(Me.GlobalfunctionsPanel)
        Me.Controls.Add(Me.PlayerGroup2)
        Me.Controls.Add(Me.PlayerGroup3)
        Me.Controls.Add(Me.PlayerGroup4)
        Me.Controls.Add(Me.PlayerGroup5)
        Me.Controls.Add(Me.PlayerGroup6)
        Me.Controls.Add(Me.PlayerGroup7)
        Me.Controls.Add(Me.PlayerGroup8)
        Me.Controls.Add(Me.DjPicbox1)
        Me.Controls.Add(Me.favoriteS26)
        Me.Controls.Add(Me.favoriteS25)
        Me.Controls.Add(Me.favoriteS24)
        Me.Controls.Add(Me.favoriteS23)
        Me.Controls.Add(Me.favoriteS22)
        Me.Controls.Add(Me.favoriteS21)
        Me.Controls.Add(Me.favoriteS20)
        Me.Controls.Add(Me.favoriteS19)
        Me.Controls.Add(Me.favoriteS18)
        Me.Controls.Add(Me.favoriteS17)
        Me.Controls.Add(Me.favoriteS15)
        Me.Controls.Add(Me.favoriteS16)
        Me.Controls.Add(Me.favoriteS14)
        Me.Controls.Add(Me.ASelectText8)
        Me.Controls.Add(Me.ASelectText7)
        Me.Controls.Add(Me.ASelectText6)
        Me.Controls.Add(Me.ASelectText5)
        Me.Controls.Add(Me.ASelectText4)
        Me.Controls.Add(Me.ASelectText3)
        Me.Controls.Add(Me.ASelectText2)
        Me.Controls.Add(Me.ASelectText)
        Me.Controls.Add(Me.favoriteS11)
        Me.Controls.Add(Me.favoriteS10)
        Me.Controls.Add(Me.favoriteS9)
        Me.Controls.Add(Me.favoriteS8)
        Me.Controls.Add(Me.favoriteS7)
        Me.Controls.Add(Me.favoriteS5)
        Me.Controls.Add(Me.favoriteS4)
        Me.Controls.Add(Me.favoriteS3)
        Me.Controls.Add(Me.favoriteS2)
        Me.Controls.Add(Me.favoriteS1)
        Me.Controls.Add(Me.MovingText8)
        Me.Controls.Add(Me.MovingText7)
        Me.Controls.Add(Me.MovingText6)
        Me.Controls.Add(Me.MovingText5)
        Me.Controls.Add(Me.MovingText4)
        Me.Controls.Add(Me.MovingText3)
        Me.Controls.Add(Me.MovingText2)
        Me.Controls.Add(Me.MovingText1)
        Me.Controls.Add(Me.PicturesMainSel)
        Me.Controls.Add(Me.DjPicbox8)
        Me.Controls.Add(Me.DjPicbox7)
        Me.Controls.Add(Me.DjPicbox6)
        Me.Controls.Add(Me.DjPicbox5)
        Me.Controls.Add(Me.DjPicbox4)
        Me.Controls.Add(Me.DjPicbox3)
        Me.Controls.Add(Me.DjPicbox2)
        Me.Controls.Add(Me.PlayersMainSel)
        Me.Controls.Add(Me.eightplayerview)
        Me.Controls.Add(Me.MiscMainSel)
        Me.Controls.Add(Me.ConfigMainSel)
        Me.Controls.Add(Me.HelpMainSel)
        Me.Controls.Add(Me.ActResetMsg)
        Me.Controls.Add(Me.MenuStrip2Close)
        Me.Controls.Add(Me.Reminder1)
        Me.Controls.Add(Me.IconProfSelect)
        Me.Controls.Add(Me.cmChangeSz2)
        Me.Controls.Add(Me.cmChangeSz)
        Me.Controls.Add(Me.IconSimpSelect)
        Me.Controls.Add(Me.PlayNamePanelAccess)
        Me.Controls.Add(Me.ViewPlayNamesPnl)
        Me.Controls.Add(Me.StopIconMoving)
        Me.Controls.Add(Me.TrackNumlb)
        Me.Controls.Add(Me.indexingNum1)
        Me.Controls.Add(Me.sonandolb)
        Me.Controls.Add(Me.nowplayingLb)
        Me.Controls.Add(Me.SongFunctionAccessMnu)
        Me.Controls.Add(Me.playbview8)
        Me.Controls.Add(Me.playbview7)
        Me.Controls.Add(Me.playbview6)
        Me.Controls.Add(Me.playbview5)
        Me.Controls.Add(Me.playbview4)
        Me.Controls.Add(Me.playbview3)
        Me.Controls.Add(Me.playbview2)
        Me.Controls.Add(Me.playbview1)
        Me.Controls.Add(Me.twoplayerview)
        Me.Controls.Add(Me.oneplayerview)
        Me.Controls.Add(Me.PicWebPanel)
        Me.Controls.Add(Me.tracksInf)
        Me.Controls.Add(Me.OpenMixingIcon)
        Me.Controls.Add(Me.Functions)
        Me.Controls.Add(Me.ViewAllFrontPictures)
        Me.Controls.Add(Me.MovingIcons)
        Me.Controls.Add(Me.LoadAllWebPages)
        Me.Controls.Add(Me.playerA)
        Me.Controls.Add(Me.PicContrlsIcon)
        Me.Controls.Add(Me.CloseCollageM)
        Me.Controls.Add(Me.playerD)
        Me.Controls.Add(Me.playerC)
        Me.Controls.Add(Me.playerB)
        Me.Controls.Add(Me.AccessLocationSrc)
        Me.Controls.Add(Me.ChordsDJList1)
        Me.Controls.Add(Me.ChordsDJList2)
        Me.Controls.Add(Me.ChordsDJList3)
        Me.Controls.Add(Me.ChordsDJList4)
        Me.Controls.Add(Me.ChordsDJList5)
        Me.Controls.Add(Me.ChordsDJList6)
        Me.Controls.Add(Me.ChordsDJList7)
        Me.Controls.Add(Me.ChordsDJList8)
        Me.Controls.Add(Me.cmplayer2)
        Me.Controls.Add(Me.cmplayer3)
        Me.Controls.Add(Me.cmplayer4)
        Me.Controls.Add(Me.cmplayer6)
        Me.Controls.Add(Me.cmplayer7)
        Me.Controls.Add(Me.cmplayer8)
        Me.Controls.Add(Me.MainWebrowser)
        Me.Controls.Add(Me.MainMediaPlayer)
        Me.Controls.Add(Me.favoriteS6)
        Me.Controls.Add(Me.favoriteS13)
        Me.Controls.Add(Me.favoriteS12)
        Me.Controls.Add(Me.cmplayer5)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(322, 20)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CPlayer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MEDIA PLAYLIST"
        Me.ToolTip2.SetToolTip(Me, "The Collage Mania Main Controller." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Controlador Principal de Collage Mania.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.WebAndPicturesPanel.ResumeLayout(False)
        Me.TabControl8b.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.JunkPanelforWebPics.ResumeLayout(False)
        Me.JunkPanelforWebPics.PerformLayout()
        CType(Me.timerSelect1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel42.PerformLayout()
        CType(Me.KeyBControlsReset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.JunkStuffGroupBox.ResumeLayout(False)
        Me.JunkStuffGroupBox.PerformLayout()
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        CType(Me.WebPiclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseWPTPnlMnu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage42.ResumeLayout(False)
        Me.TabPage42.PerformLayout()
        CType(Me.CloseWPTPnlMnu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage50.ResumeLayout(False)
        Me.TabPage50.PerformLayout()
        CType(Me.CloseWPTPnlMnu3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage52.ResumeLayout(False)
        Me.TabPage52.PerformLayout()
        CType(Me.CloseWPTPnlMnu4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage51.ResumeLayout(False)
        Me.TabPage51.PerformLayout()
        CType(Me.CloseWPTPnlMnu5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage66.ResumeLayout(False)
        Me.TabPage66.PerformLayout()
        CType(Me.CloseWPTPnlMnu5a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabControl11.ResumeLayout(False)
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        CType(Me.ExtpClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage70.ResumeLayout(False)
        Me.TabPage70.PerformLayout()
        CType(Me.PopMnUClosing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage44.ResumeLayout(False)
        Me.TabPage44.PerformLayout()
        CType(Me.ExtpClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseWebPageTextPnl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage53.ResumeLayout(False)
        Me.TabPage53.PerformLayout()
        CType(Me.ExtpClose3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage54.ResumeLayout(False)
        Me.TabPage54.PerformLayout()
        CType(Me.ExtpClose4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage55.ResumeLayout(False)
        Me.TabPage55.PerformLayout()
        CType(Me.CloseWPTPnlMnu6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage67.ResumeLayout(False)
        Me.TabPage67.PerformLayout()
        CType(Me.ExtpClose6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage40.ResumeLayout(False)
        Me.TabPage40.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabControl12.ResumeLayout(False)
        Me.TabPage45.ResumeLayout(False)
        Me.TabPage45.PerformLayout()
        CType(Me.WidgClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage56.ResumeLayout(False)
        Me.TabPage56.PerformLayout()
        CType(Me.WidgtPicPrev8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgtPicPrev1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidgClose2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage68.ResumeLayout(False)
        Me.TabPage68.PerformLayout()
        CType(Me.WidgClose3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.TabControl13.ResumeLayout(False)
        Me.TabPage46.ResumeLayout(False)
        Me.TabPage46.PerformLayout()
        CType(Me.CloseWebPagTexto1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage57.ResumeLayout(False)
        Me.TabPage57.PerformLayout()
        CType(Me.CloseWebPagTexto2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage58.ResumeLayout(False)
        Me.TabPage58.PerformLayout()
        CType(Me.CloseWebPagTexto3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Reminder1.ResumeLayout(False)
        Me.ActResetMsg.ResumeLayout(False)
        Me.ActResetMsg.PerformLayout()
        CType(Me.ActRestMsgClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GlobalfunctionsPanel.ResumeLayout(False)
        Me.GlobalfunctionsPanel.PerformLayout()
        Me.TextActionsPanel.ResumeLayout(False)
        Me.TextActionsPanel.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        CType(Me.ActionsPanelClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.JunkPanel.ResumeLayout(False)
        Me.JunkPanel.PerformLayout()
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        CType(Me.MainFoward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBackward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainAddSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainRemoveSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RmveAllSelGroupBx.ResumeLayout(False)
        Me.RmveAllSelGroupBx.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        CType(Me.CloseAllPlayerGrps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenAllPlayerGrps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplyerssoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenAllPlysApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplyersson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseAllPlysApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopAllPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolumeOffAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewShadowOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolumeAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HideShadowOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaySimultaneous, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolumePlayersOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolumePlayersOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewAllPlyerLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HideAllPlyLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage69.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        Me.TableLayoutPanel56.PerformLayout()
        CType(Me.PictureVideoFramesOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureVideoFrames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lplayApp1Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.loadAllTxtPOFrms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lplayApp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.loadAllTxtPOFrmsOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LdAllPicFramesOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextsScenesOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFrameLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextsScenesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFrameClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LdAllPicFrames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewExtrnlMonPics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewExtrnlMonPicsOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageScenesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollagesScnsOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureVideosframesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureVideosframesOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage71.ResumeLayout(False)
        Me.TableLayoutPanel57.ResumeLayout(False)
        Me.TableLayoutPanel57.PerformLayout()
        CType(Me.UnLplayerAppl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnLplayerAppl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LplayerAppl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LplayerAppl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlayerAppsPanel.ResumeLayout(False)
        Me.PlayerAppsPanel.PerformLayout()
        CType(Me.ClosePlayerAppl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePlayerAppl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadPlayerAplc1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage72.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel43.PerformLayout()
        CType(Me.CollageFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageFrameClose8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage73.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.TableLayoutPanel48.PerformLayout()
        CType(Me.CollageTxtFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageTxtFrameClose8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel41.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel39.PerformLayout()
        Me.TabPage31.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel46.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.TabPage47.ResumeLayout(False)
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.TableLayoutPanel50.PerformLayout()
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.TableLayoutPanel49.PerformLayout()
        Me.TabPage59.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel38.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TabPage60.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel40.PerformLayout()
        Me.TabPage64.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.TableLayoutPanel53.PerformLayout()
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.TableLayoutPanel54.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        CType(Me.PlayingResetBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage49.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.TableLayoutPanel52.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.FunctionsResetBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage48.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.TableLayoutPanel51.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel47.PerformLayout()
        CType(Me.playPicCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPicCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlobalFClosebtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        CType(Me.PicViewEduSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.HideTheList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewTheList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetSelLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveSelLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        CType(Me.ResetFrntPicLocSvs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetFrntPicZoomSvs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel37.PerformLayout()
        CType(Me.ResetFrntPicLocSvs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetFrntPicZoomSvs2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.SaveAllChngs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PlayerLocGo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerlocSave1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playerlocSave8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLocGo8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TabPage32.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel44.PerformLayout()
        CType(Me.GfUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpForLoctns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GlobalFGroup.ResumeLayout(False)
        Me.GlobalFGroup.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlayYourNAssigSndsPanel.ResumeLayout(False)
        Me.PlayYourNAssigSndsPanel.PerformLayout()
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        CType(Me.HideListBoxsAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewListBoxsAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectPlayerToSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssignAtrib1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNameS13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNameS12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNameS11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNameS10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNameSTbGColor13, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
