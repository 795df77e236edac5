Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart51()
        SongMaxSeconds.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds.AutoSize = true
        SongMaxSeconds.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds.ForeColor = System.Drawing.Color.White
        SongMaxSeconds.Location = New System.Drawing.Point(229, -85)
        SongMaxSeconds.Name = "SongMaxSeconds"
        SongMaxSeconds.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds.TabIndex = 1183
        SongMaxSeconds.Text = "SS"
		
		
        SongMaxSeconds2.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds2.AutoSize = true
        SongMaxSeconds2.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds2.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds2.ForeColor = System.Drawing.Color.White
        SongMaxSeconds2.Location = New System.Drawing.Point(201, -85)
        SongMaxSeconds2.Name = "SongMaxSeconds2"
        SongMaxSeconds2.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds2.TabIndex = 1206
        SongMaxSeconds2.Text = "SS"
		
		
        SongMaxSeconds3.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds3.AutoSize = true
        SongMaxSeconds3.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds3.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds3.ForeColor = System.Drawing.Color.White
        SongMaxSeconds3.Location = New System.Drawing.Point(173, -85)
        SongMaxSeconds3.Name = "SongMaxSeconds3"
        SongMaxSeconds3.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds3.TabIndex = 1210
        SongMaxSeconds3.Text = "SS"
		
		
        SongMaxSeconds4.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds4.AutoSize = true
        SongMaxSeconds4.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds4.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds4.ForeColor = System.Drawing.Color.White
        SongMaxSeconds4.Location = New System.Drawing.Point(145, -85)
        SongMaxSeconds4.Name = "SongMaxSeconds4"
        SongMaxSeconds4.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds4.TabIndex = 1214
        SongMaxSeconds4.Text = "SS"
		
		
        SongMaxSeconds5.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds5.AutoSize = true
        SongMaxSeconds5.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds5.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds5.ForeColor = System.Drawing.Color.White
        SongMaxSeconds5.Location = New System.Drawing.Point(117, -85)
        SongMaxSeconds5.Name = "SongMaxSeconds5"
        SongMaxSeconds5.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds5.TabIndex = 1218
        SongMaxSeconds5.Text = "SS"
		
		
        SongMaxSeconds6.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds6.AutoSize = true
        SongMaxSeconds6.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds6.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds6.ForeColor = System.Drawing.Color.White
        SongMaxSeconds6.Location = New System.Drawing.Point(89, -85)
        SongMaxSeconds6.Name = "SongMaxSeconds6"
        SongMaxSeconds6.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds6.TabIndex = 1222
        SongMaxSeconds6.Text = "SS"
		
		
        SongMaxSeconds7.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds7.AutoSize = true
        SongMaxSeconds7.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds7.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds7.ForeColor = System.Drawing.Color.White
        SongMaxSeconds7.Location = New System.Drawing.Point(61, -85)
        SongMaxSeconds7.Name = "SongMaxSeconds7"
        SongMaxSeconds7.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds7.TabIndex = 1226
        SongMaxSeconds7.Text = "SS"
		
		
        SongMaxSeconds8.Anchor = System.Windows.Forms.AnchorStyles.None
        SongMaxSeconds8.AutoSize = true
        SongMaxSeconds8.BackColor = System.Drawing.Color.Transparent
        SongMaxSeconds8.Cursor = System.Windows.Forms.Cursors.Hand
        SongMaxSeconds8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongMaxSeconds8.ForeColor = System.Drawing.Color.White
        SongMaxSeconds8.Location = New System.Drawing.Point(33, -85)
        SongMaxSeconds8.Name = "SongMaxSeconds8"
        SongMaxSeconds8.Size = New System.Drawing.Size(1, 13)
        SongMaxSeconds8.TabIndex = 1230
        SongMaxSeconds8.Text = "SS"
		
		
        SongsCurrentStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus.AutoSize = true
        SongsCurrentStatus.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus.Location = New System.Drawing.Point(229, -52)
        SongsCurrentStatus.Name = "SongsCurrentStatus"
        SongsCurrentStatus.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus.TabIndex = 1184
        SongsCurrentStatus.Text = "M:SS"
		
		
        SongsCurrentStatus2.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus2.AutoSize = true
        SongsCurrentStatus2.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus2.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus2.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus2.Location = New System.Drawing.Point(201, -52)
        SongsCurrentStatus2.Name = "SongsCurrentStatus2"
        SongsCurrentStatus2.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus2.TabIndex = 1207
        SongsCurrentStatus2.Text = "M:SS"
		
		
        SongsCurrentStatus3.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus3.AutoSize = true
        SongsCurrentStatus3.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus3.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus3.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus3.Location = New System.Drawing.Point(173, -52)
        SongsCurrentStatus3.Name = "SongsCurrentStatus3"
        SongsCurrentStatus3.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus3.TabIndex = 1211
        SongsCurrentStatus3.Text = "M:SS"
		
		
        SongsCurrentStatus4.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus4.AutoSize = true
        SongsCurrentStatus4.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus4.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus4.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus4.Location = New System.Drawing.Point(145, -52)
        SongsCurrentStatus4.Name = "SongsCurrentStatus4"
        SongsCurrentStatus4.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus4.TabIndex = 1215
        SongsCurrentStatus4.Text = "M:SS"
		
		
        SongsCurrentStatus5.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus5.AutoSize = true
        SongsCurrentStatus5.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus5.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus5.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus5.Location = New System.Drawing.Point(117, -52)
        SongsCurrentStatus5.Name = "SongsCurrentStatus5"
        SongsCurrentStatus5.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus5.TabIndex = 1219
        SongsCurrentStatus5.Text = "M:SS"
		
		
        SongsCurrentStatus6.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus6.AutoSize = true
        SongsCurrentStatus6.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus6.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus6.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus6.Location = New System.Drawing.Point(89, -52)
        SongsCurrentStatus6.Name = "SongsCurrentStatus6"
        SongsCurrentStatus6.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus6.TabIndex = 1223
        SongsCurrentStatus6.Text = "M:SS"
		
		
        SongsCurrentStatus7.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus7.AutoSize = true
        SongsCurrentStatus7.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus7.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus7.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus7.Location = New System.Drawing.Point(61, -52)
        SongsCurrentStatus7.Name = "SongsCurrentStatus7"
        SongsCurrentStatus7.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus7.TabIndex = 1227
        SongsCurrentStatus7.Text = "M:SS"
		
		
        SongsCurrentStatus8.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsCurrentStatus8.AutoSize = true
        SongsCurrentStatus8.BackColor = System.Drawing.Color.Transparent
        SongsCurrentStatus8.Cursor = System.Windows.Forms.Cursors.Hand
        SongsCurrentStatus8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SongsCurrentStatus8.ForeColor = System.Drawing.Color.White
        SongsCurrentStatus8.Location = New System.Drawing.Point(33, -52)
        SongsCurrentStatus8.Name = "SongsCurrentStatus8"
        SongsCurrentStatus8.Size = New System.Drawing.Size(1, 13)
        SongsCurrentStatus8.TabIndex = 1231
        SongsCurrentStatus8.Text = "M:SS"
		
		
        FadesInTime.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime.AutoSize = true
        FadesInTime.BackColor = System.Drawing.Color.Transparent
        FadesInTime.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime.ForeColor = System.Drawing.Color.White
        FadesInTime.Location = New System.Drawing.Point(229, -19)
        FadesInTime.Name = "FadesInTime"
        FadesInTime.Size = New System.Drawing.Size(1, 13)
        FadesInTime.TabIndex = 1234
        FadesInTime.Text = "M:SS"
		
		
        FadesInTime2.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime2.AutoSize = true
        FadesInTime2.BackColor = System.Drawing.Color.Transparent
        FadesInTime2.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime2.ForeColor = System.Drawing.Color.White
        FadesInTime2.Location = New System.Drawing.Point(201, -19)
        FadesInTime2.Name = "FadesInTime2"
        FadesInTime2.Size = New System.Drawing.Size(1, 13)
        FadesInTime2.TabIndex = 1235
        FadesInTime2.Text = "M:SS"
		
		
        FadesInTime3.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime3.AutoSize = true
        FadesInTime3.BackColor = System.Drawing.Color.Transparent
        FadesInTime3.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime3.ForeColor = System.Drawing.Color.White
        FadesInTime3.Location = New System.Drawing.Point(173, -19)
        FadesInTime3.Name = "FadesInTime3"
        FadesInTime3.Size = New System.Drawing.Size(1, 13)
        FadesInTime3.TabIndex = 1236
        FadesInTime3.Text = "M:SS"
		
		
        FadesInTime4.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime4.AutoSize = true
        FadesInTime4.BackColor = System.Drawing.Color.Transparent
        FadesInTime4.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime4.ForeColor = System.Drawing.Color.White
        FadesInTime4.Location = New System.Drawing.Point(145, -19)
        FadesInTime4.Name = "FadesInTime4"
        FadesInTime4.Size = New System.Drawing.Size(1, 13)
        FadesInTime4.TabIndex = 1237
        FadesInTime4.Text = "M:SS"
		
		
        FadesInTime5.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime5.AutoSize = true
        FadesInTime5.BackColor = System.Drawing.Color.Transparent
        FadesInTime5.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime5.ForeColor = System.Drawing.Color.White
        FadesInTime5.Location = New System.Drawing.Point(117, -19)
        FadesInTime5.Name = "FadesInTime5"
        FadesInTime5.Size = New System.Drawing.Size(1, 13)
        FadesInTime5.TabIndex = 1238
        FadesInTime5.Text = "M:SS"
		
		
        FadesInTime6.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime6.AutoSize = true
        FadesInTime6.BackColor = System.Drawing.Color.Transparent
        FadesInTime6.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime6.ForeColor = System.Drawing.Color.White
        FadesInTime6.Location = New System.Drawing.Point(89, -19)
        FadesInTime6.Name = "FadesInTime6"
        FadesInTime6.Size = New System.Drawing.Size(1, 13)
        FadesInTime6.TabIndex = 1239
        FadesInTime6.Text = "M:SS"
		
		
        FadesInTime7.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime7.AutoSize = true
        FadesInTime7.BackColor = System.Drawing.Color.Transparent
        FadesInTime7.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime7.ForeColor = System.Drawing.Color.White
        FadesInTime7.Location = New System.Drawing.Point(61, -19)
        FadesInTime7.Name = "FadesInTime7"
        FadesInTime7.Size = New System.Drawing.Size(1, 13)
        FadesInTime7.TabIndex = 1240
        FadesInTime7.Text = "M:SS"
		
		
        FadesInTime8.Anchor = System.Windows.Forms.AnchorStyles.None
        FadesInTime8.AutoSize = true
        FadesInTime8.BackColor = System.Drawing.Color.Transparent
        FadesInTime8.Cursor = System.Windows.Forms.Cursors.Hand
        FadesInTime8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FadesInTime8.ForeColor = System.Drawing.Color.White
        FadesInTime8.Location = New System.Drawing.Point(33, -19)
        FadesInTime8.Name = "FadesInTime8"
        FadesInTime8.Size = New System.Drawing.Size(1, 13)
        FadesInTime8.TabIndex = 1241
        FadesInTime8.Text = "M:SS"
		
		
        SongsTimeLeft8.Anchor = System.Windows.Forms.AnchorStyles.None
        SongsTimeLeft8.AutoSize = true
        SongsTimeLeft8.Location = New System.Drawing.Point(33, -116)
        SongsTimeLeft8.Name = "SongsTimeLeft8"
        SongsTimeLeft8.Size = New System.Drawing.Size(1, 13)
        SongsTimeLeft8.TabIndex = 1526
        SongsTimeLeft8.Text = "M:SS"
		
		
        TabPage29.BackColor = System.Drawing.Color.Black
        TabPage29.Controls.Add(Me.ActionsGroupBox)
        TabPage29.ForeColor = System.Drawing.Color.White
        TabPage29.Location = New System.Drawing.Point(4, 22)
        TabPage29.Name = "TabPage29"
        TabPage29.Padding = New System.Windows.Forms.Padding(3)
        TabPage29.Size = New System.Drawing.Size(852, 201)
        TabPage29.TabIndex = 1
        TabPage29.Text = "Time Actions Information"
		
		
        ActionsGroupBox.BackColor = System.Drawing.Color.Transparent
        ActionsGroupBox.Controls.Add(Me.Label909)
        ActionsGroupBox.Controls.Add(Me.Label903)
        ActionsGroupBox.Controls.Add(Me.Label887)
        ActionsGroupBox.Controls.Add(Me.Label835)
        ActionsGroupBox.Controls.Add(Me.Label839)
        ActionsGroupBox.Controls.Add(Me.Label672)
        ActionsGroupBox.Controls.Add(Me.Label778)
        ActionsGroupBox.Controls.Add(Me.Label822)
        ActionsGroupBox.Controls.Add(Me.Label825)
        ActionsGroupBox.Controls.Add(Me.Label101)
        ActionsGroupBox.Controls.Add(Me.Label602)
        ActionsGroupBox.Controls.Add(Me.Label62)
        ActionsGroupBox.Controls.Add(Me.Label60)
        ActionsGroupBox.Controls.Add(Me.Label3)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate12)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate12)
        ActionsGroupBox.Controls.Add(Me.TACurrentime12)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer12)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate11)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate11)
        ActionsGroupBox.Controls.Add(Me.TACurrentime11)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer11)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate10)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate10)
        ActionsGroupBox.Controls.Add(Me.TACurrentime10)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer10)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate9)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate9)
        ActionsGroupBox.Controls.Add(Me.TACurrentime9)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer9)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate8)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate8)
        ActionsGroupBox.Controls.Add(Me.TACurrentime8)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer8)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate7)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate7)
        ActionsGroupBox.Controls.Add(Me.TACurrentime7)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer7)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate6)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate6)
        ActionsGroupBox.Controls.Add(Me.TACurrentime6)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer6)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate5)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate5)
        ActionsGroupBox.Controls.Add(Me.TACurrentime5)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer5)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate4)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate4)
        ActionsGroupBox.Controls.Add(Me.TACurrentime4)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer4)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate3)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate3)
        ActionsGroupBox.Controls.Add(Me.TACurrentime3)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer3)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate2)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate2)
        ActionsGroupBox.Controls.Add(Me.TACurrentime2)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer2)
        ActionsGroupBox.Controls.Add(Me.currendatelb)
        ActionsGroupBox.Controls.Add(Me.TaCurrentdate)
        ActionsGroupBox.Controls.Add(Me.currendate)
        ActionsGroupBox.Controls.Add(Me.funtiondatelb)
        ActionsGroupBox.Controls.Add(Me.currentimelb)
        ActionsGroupBox.Controls.Add(Me.TAfunctiondate)
        ActionsGroupBox.Controls.Add(Me.funtiontimerlb)
        ActionsGroupBox.Controls.Add(Me.TACurrentime)
        ActionsGroupBox.Controls.Add(Me.functiondate)
        ActionsGroupBox.Controls.Add(Me.TAfunctiontimer)
        ActionsGroupBox.Controls.Add(Me.currentime)
        ActionsGroupBox.Controls.Add(Me.functiontimer)
        ActionsGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        ActionsGroupBox.ForeColor = System.Drawing.Color.White
        ActionsGroupBox.Location = New System.Drawing.Point(1, 2)
        ActionsGroupBox.Name = "ActionsGroupBox"
        ActionsGroupBox.Size = New System.Drawing.Size(850, 194)
        ActionsGroupBox.TabIndex = 1502
        ActionsGroupBox.TabStop = false
		
		
        Label909.AutoSize = true
        Label909.BackColor = System.Drawing.Color.Black
        Label909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label909.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label909.ForeColor = System.Drawing.Color.Gainsboro
        Label909.Location = New System.Drawing.Point(794, 24)
        Label909.Name = "Label909"
        Label909.Size = New System.Drawing.Size(21, 15)
        Label909.TabIndex = 1527
        Label909.Text = "13"
		
		
        Label903.AutoSize = true
        Label903.BackColor = System.Drawing.Color.Black
        Label903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label903.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label903.ForeColor = System.Drawing.Color.Gainsboro
        Label903.Location = New System.Drawing.Point(680, 24)
        Label903.Name = "Label903"
        Label903.Size = New System.Drawing.Size(21, 15)
        Label903.TabIndex = 1526
        Label903.Text = "11"
		
		
        Label887.AutoSize = true
        Label887.BackColor = System.Drawing.Color.Black
        Label887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label887.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label887.ForeColor = System.Drawing.Color.Gainsboro
        Label887.Location = New System.Drawing.Point(737, 24)
        Label887.Name = "Label887"
        Label887.Size = New System.Drawing.Size(21, 15)
        Label887.TabIndex = 1525
        Label887.Text = "12"
		
		
        Label835.AutoSize = true
        Label835.BackColor = System.Drawing.Color.Black
        Label835.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label835.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label835.ForeColor = System.Drawing.Color.Gainsboro
        Label835.Location = New System.Drawing.Point(624, 24)
        Label835.Name = "Label835"
        Label835.Size = New System.Drawing.Size(21, 15)
        Label835.TabIndex = 1524
        Label835.Text = "10"
		
		
        Label839.AutoSize = true
        Label839.BackColor = System.Drawing.Color.Black
        Label839.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label839.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label839.ForeColor = System.Drawing.Color.Gainsboro
        Label839.Location = New System.Drawing.Point(567, 24)
        Label839.Name = "Label839"
        Label839.Size = New System.Drawing.Size(15, 15)
        Label839.TabIndex = 1523
        Label839.Text = "9"
		
		
        Label672.AutoSize = true
        Label672.BackColor = System.Drawing.Color.Black
        Label672.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label672.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label672.ForeColor = System.Drawing.Color.Gainsboro
        Label672.Location = New System.Drawing.Point(452, 24)
        Label672.Name = "Label672"
        Label672.Size = New System.Drawing.Size(15, 15)
        Label672.TabIndex = 1522
        Label672.Text = "7"
		
		
        Label778.AutoSize = true
        Label778.BackColor = System.Drawing.Color.Black
        Label778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label778.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label778.ForeColor = System.Drawing.Color.Gainsboro
        Label778.Location = New System.Drawing.Point(509, 24)
        Label778.Name = "Label778"
        Label778.Size = New System.Drawing.Size(15, 15)
        Label778.TabIndex = 1521
        Label778.Text = "8"
		
		
        Label822.AutoSize = true
        Label822.BackColor = System.Drawing.Color.Black
        Label822.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label822.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label822.ForeColor = System.Drawing.Color.Gainsboro
        Label822.Location = New System.Drawing.Point(395, 24)
        Label822.Name = "Label822"
        Label822.Size = New System.Drawing.Size(15, 15)
        Label822.TabIndex = 1520
        Label822.Text = "6"
		
		
        Label825.AutoSize = true
        Label825.BackColor = System.Drawing.Color.Black
        Label825.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label825.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label825.ForeColor = System.Drawing.Color.Gainsboro
        Label825.Location = New System.Drawing.Point(338, 24)
        Label825.Name = "Label825"
        Label825.Size = New System.Drawing.Size(15, 15)
        Label825.TabIndex = 1519
        Label825.Text = "5"
		
		
        Label101.AutoSize = true
        Label101.BackColor = System.Drawing.Color.Black
        Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label101.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.Color.Gainsboro
        Label101.Location = New System.Drawing.Point(224, 24)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(15, 15)
        Label101.TabIndex = 1518
        Label101.Text = "3"
		
		
        Label602.AutoSize = true
        Label602.BackColor = System.Drawing.Color.Black
        Label602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label602.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label602.ForeColor = System.Drawing.Color.Gainsboro
        Label602.Location = New System.Drawing.Point(281, 24)
        Label602.Name = "Label602"
        Label602.Size = New System.Drawing.Size(15, 15)
        Label602.TabIndex = 1517
        Label602.Text = "4"
		
		
        Label62.AutoSize = true
        Label62.BackColor = System.Drawing.Color.Black
        Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label62.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.Gainsboro
        Label62.Location = New System.Drawing.Point(167, 24)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(15, 15)
        Label62.TabIndex = 1516
        Label62.Text = "2"
		
		
        Label60.AutoSize = true
        Label60.BackColor = System.Drawing.Color.Black
        Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label60.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.Gainsboro
        Label60.Location = New System.Drawing.Point(112, 24)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(15, 15)
        Label60.TabIndex = 1515
        Label60.Text = "1"
		
		
        Label3.AutoSize = true
        Label3.BackColor = System.Drawing.Color.Black
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Gainsboro
        Label3.Location = New System.Drawing.Point(15, 24)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(66, 15)
        Label3.TabIndex = 1514
        Label3.Text = "Function:       "
		
		
        TaCurrentdate12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate12.Location = New System.Drawing.Point(776, 55)
        TaCurrentdate12.Name = "TaCurrentdate12"
        TaCurrentdate12.ReadOnly = true
        TaCurrentdate12.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate12.TabIndex = 1512
        TaCurrentdate12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate12.Location = New System.Drawing.Point(776, 89)
        TAfunctiondate12.Name = "TAfunctiondate12"
        TAfunctiondate12.ReadOnly = true
        TAfunctiondate12.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate12.TabIndex = 1513
        TAfunctiondate12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime12.Location = New System.Drawing.Point(776, 122)
        TACurrentime12.Name = "TACurrentime12"
        TACurrentime12.ReadOnly = true
        TACurrentime12.Size = New System.Drawing.Size(52, 18)
        TACurrentime12.TabIndex = 1511
        TACurrentime12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer12.Location = New System.Drawing.Point(776, 154)
        TAfunctiontimer12.Name = "TAfunctiontimer12"
        TAfunctiontimer12.ReadOnly = true
        TAfunctiontimer12.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer12.TabIndex = 1510
        TAfunctiontimer12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate11.Location = New System.Drawing.Point(719, 55)
        TaCurrentdate11.Name = "TaCurrentdate11"
        TaCurrentdate11.ReadOnly = true
        TaCurrentdate11.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate11.TabIndex = 1508
        TaCurrentdate11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate11.Location = New System.Drawing.Point(719, 89)
        TAfunctiondate11.Name = "TAfunctiondate11"
        TAfunctiondate11.ReadOnly = true
        TAfunctiondate11.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate11.TabIndex = 1509
        TAfunctiondate11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime11.Location = New System.Drawing.Point(719, 122)
        TACurrentime11.Name = "TACurrentime11"
        TACurrentime11.ReadOnly = true
        TACurrentime11.Size = New System.Drawing.Size(52, 18)
        TACurrentime11.TabIndex = 1507
        TACurrentime11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer11.Location = New System.Drawing.Point(719, 154)
        TAfunctiontimer11.Name = "TAfunctiontimer11"
        TAfunctiontimer11.ReadOnly = true
        TAfunctiontimer11.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer11.TabIndex = 1506
        TAfunctiontimer11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate10.Location = New System.Drawing.Point(662, 55)
        TaCurrentdate10.Name = "TaCurrentdate10"
        TaCurrentdate10.ReadOnly = true
        TaCurrentdate10.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate10.TabIndex = 1504
        TaCurrentdate10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate10.Location = New System.Drawing.Point(662, 89)
        TAfunctiondate10.Name = "TAfunctiondate10"
        TAfunctiondate10.ReadOnly = true
        TAfunctiondate10.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate10.TabIndex = 1505
        TAfunctiondate10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime10.Location = New System.Drawing.Point(662, 122)
        TACurrentime10.Name = "TACurrentime10"
        TACurrentime10.ReadOnly = true
        TACurrentime10.Size = New System.Drawing.Size(52, 18)
        TACurrentime10.TabIndex = 1503
        TACurrentime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer10.Location = New System.Drawing.Point(662, 154)
        TAfunctiontimer10.Name = "TAfunctiontimer10"
        TAfunctiontimer10.ReadOnly = true
        TAfunctiontimer10.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer10.TabIndex = 1502
        TAfunctiontimer10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate9.Location = New System.Drawing.Point(605, 55)
        TaCurrentdate9.Name = "TaCurrentdate9"
        TaCurrentdate9.ReadOnly = true
        TaCurrentdate9.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate9.TabIndex = 1500
        TaCurrentdate9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate9.Location = New System.Drawing.Point(605, 89)
        TAfunctiondate9.Name = "TAfunctiondate9"
        TAfunctiondate9.ReadOnly = true
        TAfunctiondate9.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate9.TabIndex = 1501
        TAfunctiondate9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime9.Location = New System.Drawing.Point(605, 122)
        TACurrentime9.Name = "TACurrentime9"
        TACurrentime9.ReadOnly = true
        TACurrentime9.Size = New System.Drawing.Size(52, 18)
        TACurrentime9.TabIndex = 1499
        TACurrentime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer9.Location = New System.Drawing.Point(605, 154)
        TAfunctiontimer9.Name = "TAfunctiontimer9"
        TAfunctiontimer9.ReadOnly = true
        TAfunctiontimer9.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer9.TabIndex = 1498
        TAfunctiontimer9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate8.Location = New System.Drawing.Point(548, 55)
        TaCurrentdate8.Name = "TaCurrentdate8"
        TaCurrentdate8.ReadOnly = true
        TaCurrentdate8.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate8.TabIndex = 1496
        TaCurrentdate8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate8.Location = New System.Drawing.Point(548, 89)
        TAfunctiondate8.Name = "TAfunctiondate8"
        TAfunctiondate8.ReadOnly = true
        TAfunctiondate8.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate8.TabIndex = 1497
        TAfunctiondate8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime8.Location = New System.Drawing.Point(548, 122)
        TACurrentime8.Name = "TACurrentime8"
        TACurrentime8.ReadOnly = true
        TACurrentime8.Size = New System.Drawing.Size(52, 18)
        TACurrentime8.TabIndex = 1495
        TACurrentime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer8.Location = New System.Drawing.Point(548, 154)
        TAfunctiontimer8.Name = "TAfunctiontimer8"
        TAfunctiontimer8.ReadOnly = true
        TAfunctiontimer8.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer8.TabIndex = 1494
        TAfunctiontimer8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate7.Location = New System.Drawing.Point(491, 55)
        TaCurrentdate7.Name = "TaCurrentdate7"
        TaCurrentdate7.ReadOnly = true
        TaCurrentdate7.Size = New System.Drawing.Size(52, 18)
        TaCurrentdate7.TabIndex = 1492
        TaCurrentdate7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiondate7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiondate7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiondate7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiondate7.Location = New System.Drawing.Point(491, 89)
        TAfunctiondate7.Name = "TAfunctiondate7"
        TAfunctiondate7.ReadOnly = true
        TAfunctiondate7.Size = New System.Drawing.Size(52, 18)
        TAfunctiondate7.TabIndex = 1493
        TAfunctiondate7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TACurrentime7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TACurrentime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TACurrentime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TACurrentime7.Location = New System.Drawing.Point(491, 122)
        TACurrentime7.Name = "TACurrentime7"
        TACurrentime7.ReadOnly = true
        TACurrentime7.Size = New System.Drawing.Size(52, 18)
        TACurrentime7.TabIndex = 1491
        TACurrentime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TAfunctiontimer7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TAfunctiontimer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TAfunctiontimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TAfunctiontimer7.Location = New System.Drawing.Point(491, 154)
        TAfunctiontimer7.Name = "TAfunctiontimer7"
        TAfunctiontimer7.ReadOnly = true
        TAfunctiontimer7.Size = New System.Drawing.Size(52, 18)
        TAfunctiontimer7.TabIndex = 1490
        TAfunctiontimer7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		
		
        TaCurrentdate6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TaCurrentdate6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TaCurrentdate6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TaCurrentdate6.Location = New System.Drawing.Point(434, 55)
        TaCurrentdate6.Name = "TaCurrentdate6"
        TaCurrentdate6.ReadOnly = true
        TaCurrentdate6.Size = New System.Drawing.Size(52, 18)
		
    End Sub
End Class
