Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.StartSelectionsRoutine)
        Me.GroupBox2.Controls.Add(Me.ExtendToControllerTxts)
        Me.GroupBox2.Controls.Add(Me.ExtendToTPopOuts)
        Me.GroupBox2.Controls.Add(Me.ExtendToPicPopOuts)
        Me.GroupBox2.Controls.Add(Me.AddMovToTxtPopOuts)
        Me.GroupBox2.Controls.Add(Me.PlayRandomly)
        Me.GroupBox2.Controls.Add(Me.TimingLabel)
        Me.GroupBox2.Controls.Add(Me.AutoAddSelec)
        Me.GroupBox2.Controls.Add(Me.MaxSelecs)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(0, 505)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(217, 150)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Options"
        '
        'StartSelectionsRoutine
        '
        Me.StartSelectionsRoutine.AutoSize = True
        Me.StartSelectionsRoutine.BackColor = System.Drawing.Color.Transparent
        Me.StartSelectionsRoutine.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSelectionsRoutine.ForeColor = System.Drawing.Color.White
        Me.StartSelectionsRoutine.Location = New System.Drawing.Point(6, 16)
        Me.StartSelectionsRoutine.Name = "StartSelectionsRoutine"
        Me.StartSelectionsRoutine.Size = New System.Drawing.Size(117, 17)
        Me.StartSelectionsRoutine.TabIndex = 0
        Me.StartSelectionsRoutine.Text = "Selections Routine"
        Me.StartSelectionsRoutine.UseVisualStyleBackColor = False
        '
        'ExtendToControllerTxts
        '
        Me.ExtendToControllerTxts.AutoSize = True
        Me.ExtendToControllerTxts.BackColor = System.Drawing.Color.Transparent
        Me.ExtendToControllerTxts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToControllerTxts.ForeColor = System.Drawing.Color.White
        Me.ExtendToControllerTxts.Location = New System.Drawing.Point(6, 34)
        Me.ExtendToControllerTxts.Name = "ExtendToControllerTxts"
        Me.ExtendToControllerTxts.Size = New System.Drawing.Size(159, 17)
        Me.ExtendToControllerTxts.TabIndex = 1
        Me.ExtendToControllerTxts.Text = "Extend to Controller Texts"
        Me.ExtendToControllerTxts.UseVisualStyleBackColor = False
        '
        'ExtendToTPopOuts
        '
        Me.ExtendToTPopOuts.AutoSize = True
        Me.ExtendToTPopOuts.BackColor = System.Drawing.Color.Transparent
        Me.ExtendToTPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToTPopOuts.ForeColor = System.Drawing.Color.White
        Me.ExtendToTPopOuts.Location = New System.Drawing.Point(6, 52)
        Me.ExtendToTPopOuts.Name = "ExtendToTPopOuts"
        Me.ExtendToTPopOuts.Size = New System.Drawing.Size(143, 17)
        Me.ExtendToTPopOuts.TabIndex = 2
        Me.ExtendToTPopOuts.Text = "Extend to Text Pop Outs"
        Me.ExtendToTPopOuts.UseVisualStyleBackColor = False
        '
        'ExtendToPicPopOuts
        '
        Me.ExtendToPicPopOuts.AutoSize = True
        Me.ExtendToPicPopOuts.BackColor = System.Drawing.Color.Transparent
        Me.ExtendToPicPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToPicPopOuts.ForeColor = System.Drawing.Color.White
        Me.ExtendToPicPopOuts.Location = New System.Drawing.Point(6, 70)
        Me.ExtendToPicPopOuts.Name = "ExtendToPicPopOuts"
        Me.ExtendToPicPopOuts.Size = New System.Drawing.Size(159, 17)
        Me.ExtendToPicPopOuts.TabIndex = 3
        Me.ExtendToPicPopOuts.Text = "Extend to Picture Pop Outs"
        Me.ExtendToPicPopOuts.UseVisualStyleBackColor = False
        '
        'AddMovToTxtPopOuts
        '
        Me.AddMovToTxtPopOuts.AutoSize = True
        Me.AddMovToTxtPopOuts.BackColor = System.Drawing.Color.Transparent
        Me.AddMovToTxtPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddMovToTxtPopOuts.ForeColor = System.Drawing.Color.White
        Me.AddMovToTxtPopOuts.Location = New System.Drawing.Point(6, 88)
        Me.AddMovToTxtPopOuts.Name = "AddMovToTxtPopOuts"
        Me.AddMovToTxtPopOuts.Size = New System.Drawing.Size(170, 17)
        Me.AddMovToTxtPopOuts.TabIndex = 4
        Me.AddMovToTxtPopOuts.Text = "Add Moving Texts to Pop Outs"
        Me.AddMovToTxtPopOuts.UseVisualStyleBackColor = False
        '
        'PlayRandomly
        '
        Me.PlayRandomly.AutoSize = True
        Me.PlayRandomly.BackColor = System.Drawing.Color.Transparent
        Me.PlayRandomly.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayRandomly.ForeColor = System.Drawing.Color.White
        Me.PlayRandomly.Location = New System.Drawing.Point(6, 106)
        Me.PlayRandomly.Name = "PlayRandomly"
        Me.PlayRandomly.Size = New System.Drawing.Size(90, 17)
        Me.PlayRandomly.TabIndex = 5
        Me.PlayRandomly.Text = "Play Randomly"
        Me.PlayRandomly.UseVisualStyleBackColor = False
        '
        'TimingLabel
        '
        Me.TimingLabel.AutoSize = True
        Me.TimingLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingLabel.ForeColor = System.Drawing.Color.White
        Me.TimingLabel.Location = New System.Drawing.Point(136, 17)
        Me.TimingLabel.Name = "TimingLabel"
        Me.TimingLabel.Size = New System.Drawing.Size(34, 13)
        Me.TimingLabel.TabIndex = 6
        Me.TimingLabel.Text = "Timing"
        '
        'AutoAddSelec
        '
        Me.AutoAddSelec.AutoSize = True
        Me.AutoAddSelec.BackColor = System.Drawing.Color.Transparent
        Me.AutoAddSelec.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAddSelec.ForeColor = System.Drawing.Color.White
        Me.AutoAddSelec.Location = New System.Drawing.Point(110, 106)
        Me.AutoAddSelec.Name = "AutoAddSelec"
        Me.AutoAddSelec.Size = New System.Drawing.Size(64, 17)
        Me.AutoAddSelec.TabIndex = 7
        Me.AutoAddSelec.Text = "Auto Add"
        Me.AutoAddSelec.UseVisualStyleBackColor = False
        '
        'MaxSelecs
        '
        Me.MaxSelecs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxSelecs.Location = New System.Drawing.Point(6, 126)
        Me.MaxSelecs.Name = "MaxSelecs"
        Me.MaxSelecs.Size = New System.Drawing.Size(36, 20)
        Me.MaxSelecs.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.MaxSelecs, "Maximum of selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Máximo de selecciones.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SelectMainPlayer)
        Me.GroupBox4.Controls.Add(Me.SelectCVideoPlayer)
        Me.GroupBox4.Controls.Add(Me.MonitorMainPlayer)
        Me.GroupBox4.Controls.Add(Me.theprocessor)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer1)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer2)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer3)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer4)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer5)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer6)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer7)
        Me.GroupBox4.Controls.Add(Me.SelectPlayer8)
        Me.GroupBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(220, 308)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(652, 52)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Send to / Enviar a"
        '
        'SelectMainPlayer
        '
        Me.SelectMainPlayer.AutoSize = True
        Me.SelectMainPlayer.BackColor = System.Drawing.Color.Transparent
        Me.SelectMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMainPlayer.ForeColor = System.Drawing.Color.White
        Me.SelectMainPlayer.Location = New System.Drawing.Point(6, 14)
        Me.SelectMainPlayer.Name = "SelectMainPlayer"
        Me.SelectMainPlayer.Size = New System.Drawing.Size(103, 17)
        Me.SelectMainPlayer.TabIndex = 0
        Me.SelectMainPlayer.Text = "Controller Player"
        Me.SelectMainPlayer.UseVisualStyleBackColor = False
        '
        'SelectCVideoPlayer
        '
        Me.SelectCVideoPlayer.AutoSize = True
        Me.SelectCVideoPlayer.BackColor = System.Drawing.Color.Transparent
        Me.SelectCVideoPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCVideoPlayer.ForeColor = System.Drawing.Color.White
        Me.SelectCVideoPlayer.Location = New System.Drawing.Point(136, 14)
        Me.SelectCVideoPlayer.Name = "SelectCVideoPlayer"
        Me.SelectCVideoPlayer.Size = New System.Drawing.Size(85, 17)
        Me.SelectCVideoPlayer.TabIndex = 1
        Me.SelectCVideoPlayer.Text = "Video Player"
        Me.SelectCVideoPlayer.UseVisualStyleBackColor = False
        '
        'MonitorMainPlayer
        '
        Me.MonitorMainPlayer.AutoSize = True
        Me.MonitorMainPlayer.BackColor = System.Drawing.Color.Transparent
        Me.MonitorMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonitorMainPlayer.ForeColor = System.Drawing.Color.White
        Me.MonitorMainPlayer.Location = New System.Drawing.Point(246, 14)
        Me.MonitorMainPlayer.Name = "MonitorMainPlayer"
        Me.MonitorMainPlayer.Size = New System.Drawing.Size(96, 17)
        Me.MonitorMainPlayer.TabIndex = 2
        Me.MonitorMainPlayer.Text = "Monitor Player"
        Me.MonitorMainPlayer.UseVisualStyleBackColor = False
        '
        'theprocessor
        '
        Me.theprocessor.AutoSize = True
        Me.theprocessor.BackColor = System.Drawing.Color.Transparent
        Me.theprocessor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.theprocessor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theprocessor.ForeColor = System.Drawing.Color.White
        Me.theprocessor.Location = New System.Drawing.Point(366, 14)
        Me.theprocessor.Name = "theprocessor"
        Me.theprocessor.Size = New System.Drawing.Size(133, 17)
        Me.theprocessor.TabIndex = 3
        Me.theprocessor.Text = "Open with its Program"
        Me.theprocessor.UseVisualStyleBackColor = False
        '
        'SelectPlayer1
        '
        Me.SelectPlayer1.AutoSize = True
        Me.SelectPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer1.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer1.Location = New System.Drawing.Point(6, 32)
        Me.SelectPlayer1.Name = "SelectPlayer1"
        Me.SelectPlayer1.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer1.TabIndex = 4
        Me.SelectPlayer1.Text = "Player 1"
        Me.SelectPlayer1.UseVisualStyleBackColor = False
        '
        'SelectPlayer2
        '
        Me.SelectPlayer2.AutoSize = True
        Me.SelectPlayer2.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer2.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer2.Location = New System.Drawing.Point(86, 32)
        Me.SelectPlayer2.Name = "SelectPlayer2"
        Me.SelectPlayer2.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer2.TabIndex = 5
        Me.SelectPlayer2.Text = "Player 2"
        Me.SelectPlayer2.UseVisualStyleBackColor = False
        '
        'SelectPlayer3
        '
        Me.SelectPlayer3.AutoSize = True
        Me.SelectPlayer3.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer3.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer3.Location = New System.Drawing.Point(166, 32)
        Me.SelectPlayer3.Name = "SelectPlayer3"
        Me.SelectPlayer3.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer3.TabIndex = 6
        Me.SelectPlayer3.Text = "Player 3"
        Me.SelectPlayer3.UseVisualStyleBackColor = False
        '
        'SelectPlayer4
        '
        Me.SelectPlayer4.AutoSize = True
        Me.SelectPlayer4.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer4.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer4.Location = New System.Drawing.Point(246, 32)
        Me.SelectPlayer4.Name = "SelectPlayer4"
        Me.SelectPlayer4.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer4.TabIndex = 7
        Me.SelectPlayer4.Text = "Player 4"
        Me.SelectPlayer4.UseVisualStyleBackColor = False
        '
        'SelectPlayer5
        '
        Me.SelectPlayer5.AutoSize = True
        Me.SelectPlayer5.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer5.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer5.Location = New System.Drawing.Point(326, 32)
        Me.SelectPlayer5.Name = "SelectPlayer5"
        Me.SelectPlayer5.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer5.TabIndex = 8
        Me.SelectPlayer5.Text = "Player 5"
        Me.SelectPlayer5.UseVisualStyleBackColor = False
        '
        'SelectPlayer6
        '
        Me.SelectPlayer6.AutoSize = True
        Me.SelectPlayer6.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer6.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer6.Location = New System.Drawing.Point(406, 32)
        Me.SelectPlayer6.Name = "SelectPlayer6"
        Me.SelectPlayer6.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer6.TabIndex = 9
        Me.SelectPlayer6.Text = "Player 6"
        Me.SelectPlayer6.UseVisualStyleBackColor = False
        '
        'SelectPlayer7
        '
        Me.SelectPlayer7.AutoSize = True
        Me.SelectPlayer7.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer7.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer7.Location = New System.Drawing.Point(486, 32)
        Me.SelectPlayer7.Name = "SelectPlayer7"
        Me.SelectPlayer7.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer7.TabIndex = 10
        Me.SelectPlayer7.Text = "Player 7"
        Me.SelectPlayer7.UseVisualStyleBackColor = False
        '
        'SelectPlayer8
        '
        Me.SelectPlayer8.AutoSize = True
        Me.SelectPlayer8.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer8.ForeColor = System.Drawing.Color.White
        Me.SelectPlayer8.Location = New System.Drawing.Point(566, 32)
        Me.SelectPlayer8.Name = "SelectPlayer8"
        Me.SelectPlayer8.Size = New System.Drawing.Size(64, 17)
        Me.SelectPlayer8.TabIndex = 11
        Me.SelectPlayer8.Text = "Player 8"
        Me.SelectPlayer8.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBoxA)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBoxb)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.GroupBoxc)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBoxd)
        Me.GroupBox1.Controls.Add(Me.GroupBox16)
        Me.GroupBox1.Controls.Add(Me.GroupBoxe)
        Me.GroupBox1.Controls.Add(Me.GroupBox17)
        Me.GroupBox1.Controls.Add(Me.GroupBoxf)
        Me.GroupBox1.Controls.Add(Me.GroupBox22)
        Me.GroupBox1.Controls.Add(Me.GroupBoxg)
        Me.GroupBox1.Controls.Add(Me.GroupBox21)
        Me.GroupBox1.Controls.Add(Me.GroupBoxh)
        Me.GroupBox1.Controls.Add(Me.GroupBox20)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(220, 362)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(652, 128)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lists 2 - 9"
        '
        'GroupBoxA
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxA)
        Me.GroupBoxA.ForeColor = System.Drawing.Color.White
        Me.GroupBoxA.Location = New System.Drawing.Point(4, 12)
        Me.GroupBoxA.Name = "GroupBoxA"
        Me.GroupBoxA.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxA.TabIndex = 0
        Me.GroupBoxA.TabStop = False
        Me.GroupBoxA.Text = "List 2"
        '
        'SenderGroupBoxA
        '
        Me.SenderGroupBoxA.AllowDrop = True
        Me.SenderGroupBoxA.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxA.FormattingEnabled = True
        Me.SenderGroupBoxA.Location = New System.Drawing.Point(7, 28)
        Me.SenderGroupBoxA.Name = "SenderGroupBoxA"
        Me.SenderGroupBoxA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxA.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxA.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PiclistboxLbQtyA)
        Me.GroupBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(4, 98)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        '
        'PiclistboxLbQtyA
        '
        Me.PiclistboxLbQtyA.AutoSize = True
        Me.PiclistboxLbQtyA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyA.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyA.Name = "PiclistboxLbQtyA"
        Me.PiclistboxLbQtyA.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyA.TabIndex = 0
        Me.PiclistboxLbQtyA.Text = "0"
        '
        'GroupBoxb
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxb)
        Me.GroupBoxb.ForeColor = System.Drawing.Color.White
        Me.GroupBoxb.Location = New System.Drawing.Point(85, 12)
        Me.GroupBoxb.Name = "GroupBoxb"
        Me.GroupBoxb.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxb.TabIndex = 2
        Me.GroupBoxb.TabStop = False
        Me.GroupBoxb.Text = "List 3"
        '
        'SenderGroupBoxb
        '
        Me.SenderGroupBoxb.AllowDrop = True
        Me.SenderGroupBoxb.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxb.FormattingEnabled = True
        Me.SenderGroupBoxb.Location = New System.Drawing.Point(88, 28)
        Me.SenderGroupBoxb.Name = "SenderGroupBoxb"
        Me.SenderGroupBoxb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxb.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxb.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PiclistboxLbQtyb)
        Me.GroupBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(85, 98)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        '
        'PiclistboxLbQtyb
        '
        Me.PiclistboxLbQtyb.AutoSize = True
        Me.PiclistboxLbQtyb.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyb.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyb.Name = "PiclistboxLbQtyb"
        Me.PiclistboxLbQtyb.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyb.TabIndex = 0
        Me.PiclistboxLbQtyb.Text = "0"
        '
        'GroupBoxc
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxc)
        Me.GroupBoxc.ForeColor = System.Drawing.Color.White
        Me.GroupBoxc.Location = New System.Drawing.Point(166, 12)
        Me.GroupBoxc.Name = "GroupBoxc"
        Me.GroupBoxc.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxc.TabIndex = 4
        Me.GroupBoxc.TabStop = False
        Me.GroupBoxc.Text = "List 4"
        '
        'SenderGroupBoxc
        '
        Me.SenderGroupBoxc.AllowDrop = True
        Me.SenderGroupBoxc.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxc.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxc.FormattingEnabled = True
        Me.SenderGroupBoxc.Location = New System.Drawing.Point(169, 28)
        Me.SenderGroupBoxc.Name = "SenderGroupBoxc"
        Me.SenderGroupBoxc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxc.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxc.TabIndex = 0
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PiclistboxLbQtyc)
        Me.GroupBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(166, 98)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        '
        'PiclistboxLbQtyc
        '
        Me.PiclistboxLbQtyc.AutoSize = True
        Me.PiclistboxLbQtyc.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyc.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyc.Name = "PiclistboxLbQtyc"
        Me.PiclistboxLbQtyc.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyc.TabIndex = 0
        Me.PiclistboxLbQtyc.Text = "0"
        '
        'GroupBoxd
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxd)
        Me.GroupBoxd.ForeColor = System.Drawing.Color.White
        Me.GroupBoxd.Location = New System.Drawing.Point(247, 12)
        Me.GroupBoxd.Name = "GroupBoxd"
        Me.GroupBoxd.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxd.TabIndex = 6
        Me.GroupBoxd.TabStop = False
        Me.GroupBoxd.Text = "List 5"
        '
        'SenderGroupBoxd
        '
        Me.SenderGroupBoxd.AllowDrop = True
        Me.SenderGroupBoxd.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxd.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxd.FormattingEnabled = True
        Me.SenderGroupBoxd.Location = New System.Drawing.Point(250, 28)
        Me.SenderGroupBoxd.Name = "SenderGroupBoxd"
        Me.SenderGroupBoxd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxd.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxd.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PiclistboxLbQtyd)
        Me.GroupBox16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(247, 98)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        '
        'PiclistboxLbQtyd
        '
        Me.PiclistboxLbQtyd.AutoSize = True
        Me.PiclistboxLbQtyd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyd.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyd.Name = "PiclistboxLbQtyd"
        Me.PiclistboxLbQtyd.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyd.TabIndex = 0
        Me.PiclistboxLbQtyd.Text = "0"
        '
        'GroupBoxe
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxE)
        Me.GroupBoxe.ForeColor = System.Drawing.Color.White
        Me.GroupBoxe.Location = New System.Drawing.Point(328, 12)
        Me.GroupBoxe.Name = "GroupBoxe"
        Me.GroupBoxe.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxe.TabIndex = 8
        Me.GroupBoxe.TabStop = False
        Me.GroupBoxe.Text = "List 6"
        '
        'SenderGroupBoxE
        '
        Me.SenderGroupBoxE.AllowDrop = True
        Me.SenderGroupBoxE.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxE.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxE.FormattingEnabled = True
        Me.SenderGroupBoxE.Location = New System.Drawing.Point(331, 28)
        Me.SenderGroupBoxE.Name = "SenderGroupBoxE"
        Me.SenderGroupBoxE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxE.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxE.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PiclistboxLbQtye)
        Me.GroupBox17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.White
        Me.GroupBox17.Location = New System.Drawing.Point(328, 98)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox17.TabIndex = 9
        Me.GroupBox17.TabStop = False
        '
        'PiclistboxLbQtye
        '
        Me.PiclistboxLbQtye.AutoSize = True
        Me.PiclistboxLbQtye.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtye.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtye.Name = "PiclistboxLbQtye"
        Me.PiclistboxLbQtye.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtye.TabIndex = 0
        Me.PiclistboxLbQtye.Text = "0"
        '
        'GroupBoxf
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxF)
        Me.GroupBoxf.ForeColor = System.Drawing.Color.White
        Me.GroupBoxf.Location = New System.Drawing.Point(409, 12)
        Me.GroupBoxf.Name = "GroupBoxf"
        Me.GroupBoxf.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxf.TabIndex = 10
        Me.GroupBoxf.TabStop = False
        Me.GroupBoxf.Text = "List 7"
        '
        'SenderGroupBoxF
        '
        Me.SenderGroupBoxF.AllowDrop = True
        Me.SenderGroupBoxF.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxF.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxF.FormattingEnabled = True
        Me.SenderGroupBoxF.Location = New System.Drawing.Point(412, 28)
        Me.SenderGroupBoxF.Name = "SenderGroupBoxF"
        Me.SenderGroupBoxF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxF.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxF.TabIndex = 0
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PiclistboxLbQtyf)
        Me.GroupBox22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.White
        Me.GroupBox22.Location = New System.Drawing.Point(409, 98)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox22.TabIndex = 11
        Me.GroupBox22.TabStop = False
        '
        'PiclistboxLbQtyf
        '
        Me.PiclistboxLbQtyf.AutoSize = True
        Me.PiclistboxLbQtyf.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyf.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyf.Name = "PiclistboxLbQtyf"
        Me.PiclistboxLbQtyf.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyf.TabIndex = 0
        Me.PiclistboxLbQtyf.Text = "0"
        '
        'GroupBoxg
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxG)
        Me.GroupBoxg.ForeColor = System.Drawing.Color.White
        Me.GroupBoxg.Location = New System.Drawing.Point(490, 12)
        Me.GroupBoxg.Name = "GroupBoxg"
        Me.GroupBoxg.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxg.TabIndex = 12
        Me.GroupBoxg.TabStop = False
        Me.GroupBoxg.Text = "List 8"
        '
        'SenderGroupBoxG
        '
        Me.SenderGroupBoxG.AllowDrop = True
        Me.SenderGroupBoxG.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxG.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxG.FormattingEnabled = True
        Me.SenderGroupBoxG.Location = New System.Drawing.Point(493, 28)
        Me.SenderGroupBoxG.Name = "SenderGroupBoxG"
        Me.SenderGroupBoxG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxG.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxG.TabIndex = 0
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.PiclistboxLbQtyg)
        Me.GroupBox21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        Me.GroupBox21.Location = New System.Drawing.Point(490, 98)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox21.TabIndex = 13
        Me.GroupBox21.TabStop = False
        '
        'PiclistboxLbQtyg
        '
        Me.PiclistboxLbQtyg.AutoSize = True
        Me.PiclistboxLbQtyg.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyg.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyg.Name = "PiclistboxLbQtyg"
        Me.PiclistboxLbQtyg.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyg.TabIndex = 0
        Me.PiclistboxLbQtyg.Text = "0"
        '
        'GroupBoxh
        '
        Me.GroupBox1.Controls.Add(Me.SenderGroupBoxH)
        Me.GroupBoxh.ForeColor = System.Drawing.Color.White
        Me.GroupBoxh.Location = New System.Drawing.Point(571, 12)
        Me.GroupBoxh.Name = "GroupBoxh"
        Me.GroupBoxh.Size = New System.Drawing.Size(79, 86)
        Me.GroupBoxh.TabIndex = 14
        Me.GroupBoxh.TabStop = False
        Me.GroupBoxh.Text = "List 9"
        '
        'SenderGroupBoxH
        '
        Me.SenderGroupBoxH.AllowDrop = True
        Me.SenderGroupBoxH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxH.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxH.FormattingEnabled = True
        Me.SenderGroupBoxH.Location = New System.Drawing.Point(574, 28)
        Me.SenderGroupBoxH.Name = "SenderGroupBoxH"
        Me.SenderGroupBoxH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxH.Size = New System.Drawing.Size(73, 67)
        Me.SenderGroupBoxH.TabIndex = 0
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.PiclistboxLbQtyh)
        Me.GroupBox20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.White
        Me.GroupBox20.Location = New System.Drawing.Point(571, 98)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(79, 26)
        Me.GroupBox20.TabIndex = 15
        Me.GroupBox20.TabStop = False
        '
        'PiclistboxLbQtyh
        '
        Me.PiclistboxLbQtyh.AutoSize = True
        Me.PiclistboxLbQtyh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyh.Location = New System.Drawing.Point(6, 9)
        Me.PiclistboxLbQtyh.Name = "PiclistboxLbQtyh"
        Me.PiclistboxLbQtyh.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyh.TabIndex = 0
        Me.PiclistboxLbQtyh.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxi)
        Me.GroupBox3.Controls.Add(Me.GroupBox19)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxj)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyj)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxk)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyk)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxl)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyl)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxm)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtym)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxn)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyn)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxo)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyo)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxp)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyp)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxq)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyq)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxr)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtyr)
        Me.GroupBox3.Controls.Add(Me.SenderGroupBoxs)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQtys)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(220, 492)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(652, 90)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lists 10 - 20"
        '
        'SenderGroupBoxi
        '
        Me.SenderGroupBoxi.AllowDrop = True
        Me.SenderGroupBoxi.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxi.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxi.FormattingEnabled = True
        Me.SenderGroupBoxi.Location = New System.Drawing.Point(4, 14)
        Me.SenderGroupBoxi.Name = "SenderGroupBoxi"
        Me.SenderGroupBoxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxi.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxi.TabIndex = 0
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.PiclistboxLbQtyi)
        Me.GroupBox19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(4, 64)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(56, 22)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        '
        'PiclistboxLbQtyi
        '
        Me.PiclistboxLbQtyi.AutoSize = True
        Me.PiclistboxLbQtyi.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyi.Location = New System.Drawing.Point(6, 7)
        Me.PiclistboxLbQtyi.Name = "PiclistboxLbQtyi"
        Me.PiclistboxLbQtyi.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyi.TabIndex = 0
        Me.PiclistboxLbQtyi.Text = "0"
        '
        'SenderGroupBoxj
        '
        Me.SenderGroupBoxj.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxj.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxj.FormattingEnabled = True
        Me.SenderGroupBoxj.Location = New System.Drawing.Point(63, 14)
        Me.SenderGroupBoxj.Name = "SenderGroupBoxj"
        Me.SenderGroupBoxj.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxj.TabIndex = 2
        '
        'PiclistboxLbQtyj
        '
        Me.PiclistboxLbQtyj.AutoSize = True
        Me.PiclistboxLbQtyj.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyj.Location = New System.Drawing.Point(66, 71)
        Me.PiclistboxLbQtyj.Name = "PiclistboxLbQtyj"
        Me.PiclistboxLbQtyj.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyj.TabIndex = 3
        Me.PiclistboxLbQtyj.Text = "0"
        '
        'SenderGroupBoxk
        '
        Me.SenderGroupBoxk.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxk.FormattingEnabled = True
        Me.SenderGroupBoxk.Location = New System.Drawing.Point(122, 14)
        Me.SenderGroupBoxk.Name = "SenderGroupBoxk"
        Me.SenderGroupBoxk.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxk.TabIndex = 4
        '
        'PiclistboxLbQtyk
        '
        Me.PiclistboxLbQtyk.AutoSize = True
        Me.PiclistboxLbQtyk.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyk.Location = New System.Drawing.Point(125, 71)
        Me.PiclistboxLbQtyk.Name = "PiclistboxLbQtyk"
        Me.PiclistboxLbQtyk.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyk.TabIndex = 5
        Me.PiclistboxLbQtyk.Text = "0"
        '
        'SenderGroupBoxl
        '
        Me.SenderGroupBoxl.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxl.FormattingEnabled = True
        Me.SenderGroupBoxl.Location = New System.Drawing.Point(181, 14)
        Me.SenderGroupBoxl.Name = "SenderGroupBoxl"
        Me.SenderGroupBoxl.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxl.TabIndex = 6
        '
        'PiclistboxLbQtyl
        '
        Me.PiclistboxLbQtyl.AutoSize = True
        Me.PiclistboxLbQtyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyl.Location = New System.Drawing.Point(184, 71)
        Me.PiclistboxLbQtyl.Name = "PiclistboxLbQtyl"
        Me.PiclistboxLbQtyl.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyl.TabIndex = 7
        Me.PiclistboxLbQtyl.Text = "0"
        '
        'SenderGroupBoxm
        '
        Me.SenderGroupBoxm.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxm.FormattingEnabled = True
        Me.SenderGroupBoxm.Location = New System.Drawing.Point(240, 14)
        Me.SenderGroupBoxm.Name = "SenderGroupBoxm"
        Me.SenderGroupBoxm.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxm.TabIndex = 8
        '
        'PiclistboxLbQtym
        '
        Me.PiclistboxLbQtym.AutoSize = True
        Me.PiclistboxLbQtym.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtym.Location = New System.Drawing.Point(243, 71)
        Me.PiclistboxLbQtym.Name = "PiclistboxLbQtym"
        Me.PiclistboxLbQtym.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtym.TabIndex = 9
        Me.PiclistboxLbQtym.Text = "0"
        '
        'SenderGroupBoxn
        '
        Me.SenderGroupBoxn.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxn.FormattingEnabled = True
        Me.SenderGroupBoxn.Location = New System.Drawing.Point(299, 14)
        Me.SenderGroupBoxn.Name = "SenderGroupBoxn"
        Me.SenderGroupBoxn.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxn.TabIndex = 10
        '
        'PiclistboxLbQtyn
        '
        Me.PiclistboxLbQtyn.AutoSize = True
        Me.PiclistboxLbQtyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyn.Location = New System.Drawing.Point(302, 71)
        Me.PiclistboxLbQtyn.Name = "PiclistboxLbQtyn"
        Me.PiclistboxLbQtyn.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyn.TabIndex = 11
        Me.PiclistboxLbQtyn.Text = "0"
        '
        'SenderGroupBoxo
        '
        Me.SenderGroupBoxo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxo.FormattingEnabled = True
        Me.SenderGroupBoxo.Location = New System.Drawing.Point(358, 14)
        Me.SenderGroupBoxo.Name = "SenderGroupBoxo"
        Me.SenderGroupBoxo.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxo.TabIndex = 12
        '
        'PiclistboxLbQtyo
        '
        Me.PiclistboxLbQtyo.AutoSize = True
        Me.PiclistboxLbQtyo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyo.Location = New System.Drawing.Point(361, 71)
        Me.PiclistboxLbQtyo.Name = "PiclistboxLbQtyo"
        Me.PiclistboxLbQtyo.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyo.TabIndex = 13
        Me.PiclistboxLbQtyo.Text = "0"
        '
        'SenderGroupBoxp
        '
        Me.SenderGroupBoxp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxp.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxp.FormattingEnabled = True
        Me.SenderGroupBoxp.Location = New System.Drawing.Point(417, 14)
        Me.SenderGroupBoxp.Name = "SenderGroupBoxp"
        Me.SenderGroupBoxp.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxp.TabIndex = 14
        '
        'PiclistboxLbQtyp
        '
        Me.PiclistboxLbQtyp.AutoSize = True
        Me.PiclistboxLbQtyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyp.Location = New System.Drawing.Point(420, 71)
        Me.PiclistboxLbQtyp.Name = "PiclistboxLbQtyp"
        Me.PiclistboxLbQtyp.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyp.TabIndex = 15
        Me.PiclistboxLbQtyp.Text = "0"
        '
        'SenderGroupBoxq
        '
        Me.SenderGroupBoxq.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxq.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxq.FormattingEnabled = True
        Me.SenderGroupBoxq.Location = New System.Drawing.Point(476, 14)
        Me.SenderGroupBoxq.Name = "SenderGroupBoxq"
        Me.SenderGroupBoxq.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxq.TabIndex = 16
        '
        'PiclistboxLbQtyq
        '
        Me.PiclistboxLbQtyq.AutoSize = True
        Me.PiclistboxLbQtyq.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyq.Location = New System.Drawing.Point(479, 71)
        Me.PiclistboxLbQtyq.Name = "PiclistboxLbQtyq"
        Me.PiclistboxLbQtyq.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyq.TabIndex = 17
        Me.PiclistboxLbQtyq.Text = "0"
        '
        'SenderGroupBoxr
        '
        Me.SenderGroupBoxr.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxr.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxr.FormattingEnabled = True
        Me.SenderGroupBoxr.Location = New System.Drawing.Point(535, 14)
        Me.SenderGroupBoxr.Name = "SenderGroupBoxr"
        Me.SenderGroupBoxr.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxr.TabIndex = 18
        '
        'PiclistboxLbQtyr
        '
        Me.PiclistboxLbQtyr.AutoSize = True
        Me.PiclistboxLbQtyr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtyr.Location = New System.Drawing.Point(538, 71)
        Me.PiclistboxLbQtyr.Name = "PiclistboxLbQtyr"
        Me.PiclistboxLbQtyr.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtyr.TabIndex = 19
        Me.PiclistboxLbQtyr.Text = "0"
        '
        'SenderGroupBoxs
        '
        Me.SenderGroupBoxs.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxs.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxs.FormattingEnabled = True
        Me.SenderGroupBoxs.Location = New System.Drawing.Point(594, 14)
        Me.SenderGroupBoxs.Name = "SenderGroupBoxs"
        Me.SenderGroupBoxs.Size = New System.Drawing.Size(56, 52)
        Me.SenderGroupBoxs.TabIndex = 20
        '
        'PiclistboxLbQtys
        '
        Me.PiclistboxLbQtys.AutoSize = True
        Me.PiclistboxLbQtys.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQtys.Location = New System.Drawing.Point(597, 71)
        Me.PiclistboxLbQtys.Name = "PiclistboxLbQtys"
        Me.PiclistboxLbQtys.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQtys.TabIndex = 21
        Me.PiclistboxLbQtys.Text = "0"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Controls.Add(Me.ListBox2)
        Me.GroupBox5.Controls.Add(Me.ListBox3)
        Me.GroupBox5.Controls.Add(Me.ListBox4)
        Me.GroupBox5.Controls.Add(Me.ListBox5)
        Me.GroupBox5.Controls.Add(Me.ListBLabel2)
        Me.GroupBox5.Controls.Add(Me.ListBLabel3)
        Me.GroupBox5.Controls.Add(Me.ListBLabel4)
        Me.GroupBox5.Controls.Add(Me.ListBLabel5)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(220, 584)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(652, 72)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Players Lists"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(4, 14)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(125, 38)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(133, 14)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(125, 38)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(262, 14)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(125, 38)
        Me.ListBox3.TabIndex = 2
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(391, 14)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(125, 38)
        Me.ListBox4.TabIndex = 3
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(520, 14)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(125, 38)
        Me.ListBox5.TabIndex = 4
        '
        'ListBLabel2
        '
        Me.ListBLabel2.AutoSize = True
        Me.ListBLabel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBLabel2.ForeColor = System.Drawing.Color.White
        Me.ListBLabel2.Location = New System.Drawing.Point(135, 53)
        Me.ListBLabel2.Name = "ListBLabel2"
        Me.ListBLabel2.Size = New System.Drawing.Size(10, 13)
        Me.ListBLabel2.TabIndex = 5
        Me.ListBLabel2.Text = "0"
        '
        'ListBLabel3
        '
        Me.ListBLabel3.AutoSize = True
        Me.ListBLabel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBLabel3.ForeColor = System.Drawing.Color.White
        Me.ListBLabel3.Location = New System.Drawing.Point(264, 53)
        Me.ListBLabel3.Name = "ListBLabel3"
        Me.ListBLabel3.Size = New System.Drawing.Size(10, 13)
        Me.ListBLabel3.TabIndex = 6
        Me.ListBLabel3.Text = "0"
        '
        'ListBLabel4
        '
        Me.ListBLabel4.AutoSize = True
        Me.ListBLabel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBLabel4.ForeColor = System.Drawing.Color.White
        Me.ListBLabel4.Location = New System.Drawing.Point(393, 53)
        Me.ListBLabel4.Name = "ListBLabel4"
        Me.ListBLabel4.Size = New System.Drawing.Size(10, 13)
        Me.ListBLabel4.TabIndex = 7
        Me.ListBLabel4.Text = "0"
        '
        'ListBLabel5
        '
        Me.ListBLabel5.AutoSize = True
        Me.ListBLabel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBLabel5.ForeColor = System.Drawing.Color.White
        Me.ListBLabel5.Location = New System.Drawing.Point(522, 53)
        Me.ListBLabel5.Name = "ListBLabel5"
        Me.ListBLabel5.Size = New System.Drawing.Size(10, 13)
        Me.ListBLabel5.TabIndex = 8
        Me.ListBLabel5.Text = "0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog1.Title = "Save List / Guardar Listado"
        '
        'Timer365
        '
        Me.Timer365.Interval = 1000
        '
        'Timer367
        '
        Me.Timer367.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer368
        '
        Me.Timer368.Interval = 1
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Title = "Pelnelia"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog2.Title = "Save List / Guardar Listado"
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Timer33
        '
        Me.Timer33.Interval = 1
        '
        'Timer25
        '
        Me.Timer25.Interval = 1
        '
        'Timer50
        '
        Me.Timer50.Interval = 1
        '
        'Timer81
        '
        Me.Timer81.Interval = 1
        '
        'Timer51
        '
        Me.Timer51.Interval = 1
        '
        'Timer89
        '
        Me.Timer89.Interval = 1
    End Sub

End Class
