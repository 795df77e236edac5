Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart52()
        Me.TaCurrentdate6.TabIndex = 1488
        Me.TaCurrentdate6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiondate6
        '
        Me.TAfunctiondate6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate6.Location = New System.Drawing.Point(434, 89)
        Me.TAfunctiondate6.Name = "TAfunctiondate6"
        Me.TAfunctiondate6.ReadOnly = True
        Me.TAfunctiondate6.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate6.TabIndex = 1489
        Me.TAfunctiondate6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TACurrentime6
        '
        Me.TACurrentime6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime6.Location = New System.Drawing.Point(434, 122)
        Me.TACurrentime6.Name = "TACurrentime6"
        Me.TACurrentime6.ReadOnly = True
        Me.TACurrentime6.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime6.TabIndex = 1487
        Me.TACurrentime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer6
        '
        Me.TAfunctiontimer6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer6.Location = New System.Drawing.Point(434, 154)
        Me.TAfunctiontimer6.Name = "TAfunctiontimer6"
        Me.TAfunctiontimer6.ReadOnly = True
        Me.TAfunctiontimer6.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer6.TabIndex = 1486
        Me.TAfunctiontimer6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaCurrentdate5
        '
        Me.TaCurrentdate5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TaCurrentdate5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaCurrentdate5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaCurrentdate5.Location = New System.Drawing.Point(377, 55)
        Me.TaCurrentdate5.Name = "TaCurrentdate5"
        Me.TaCurrentdate5.ReadOnly = True
        Me.TaCurrentdate5.Size = New System.Drawing.Size(52, 18)
        Me.TaCurrentdate5.TabIndex = 1484
        Me.TaCurrentdate5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiondate5
        '
        Me.TAfunctiondate5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate5.Location = New System.Drawing.Point(377, 89)
        Me.TAfunctiondate5.Name = "TAfunctiondate5"
        Me.TAfunctiondate5.ReadOnly = True
        Me.TAfunctiondate5.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate5.TabIndex = 1485
        Me.TAfunctiondate5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TACurrentime5
        '
        Me.TACurrentime5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime5.Location = New System.Drawing.Point(377, 122)
        Me.TACurrentime5.Name = "TACurrentime5"
        Me.TACurrentime5.ReadOnly = True
        Me.TACurrentime5.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime5.TabIndex = 1483
        Me.TACurrentime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer5
        '
        Me.TAfunctiontimer5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer5.Location = New System.Drawing.Point(377, 154)
        Me.TAfunctiontimer5.Name = "TAfunctiontimer5"
        Me.TAfunctiontimer5.ReadOnly = True
        Me.TAfunctiontimer5.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer5.TabIndex = 1482
        Me.TAfunctiontimer5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaCurrentdate4
        '
        Me.TaCurrentdate4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TaCurrentdate4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaCurrentdate4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaCurrentdate4.Location = New System.Drawing.Point(320, 55)
        Me.TaCurrentdate4.Name = "TaCurrentdate4"
        Me.TaCurrentdate4.ReadOnly = True
        Me.TaCurrentdate4.Size = New System.Drawing.Size(52, 18)
        Me.TaCurrentdate4.TabIndex = 1480
        Me.TaCurrentdate4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiondate4
        '
        Me.TAfunctiondate4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate4.Location = New System.Drawing.Point(320, 89)
        Me.TAfunctiondate4.Name = "TAfunctiondate4"
        Me.TAfunctiondate4.ReadOnly = True
        Me.TAfunctiondate4.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate4.TabIndex = 1481
        Me.TAfunctiondate4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TACurrentime4
        '
        Me.TACurrentime4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime4.Location = New System.Drawing.Point(320, 122)
        Me.TACurrentime4.Name = "TACurrentime4"
        Me.TACurrentime4.ReadOnly = True
        Me.TACurrentime4.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime4.TabIndex = 1479
        Me.TACurrentime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer4
        '
        Me.TAfunctiontimer4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer4.Location = New System.Drawing.Point(320, 154)
        Me.TAfunctiontimer4.Name = "TAfunctiontimer4"
        Me.TAfunctiontimer4.ReadOnly = True
        Me.TAfunctiontimer4.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer4.TabIndex = 1478
        Me.TAfunctiontimer4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaCurrentdate3
        '
        Me.TaCurrentdate3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TaCurrentdate3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaCurrentdate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaCurrentdate3.Location = New System.Drawing.Point(263, 55)
        Me.TaCurrentdate3.Name = "TaCurrentdate3"
        Me.TaCurrentdate3.ReadOnly = True
        Me.TaCurrentdate3.Size = New System.Drawing.Size(52, 18)
        Me.TaCurrentdate3.TabIndex = 1476
        Me.TaCurrentdate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiondate3
        '
        Me.TAfunctiondate3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate3.Location = New System.Drawing.Point(263, 89)
        Me.TAfunctiondate3.Name = "TAfunctiondate3"
        Me.TAfunctiondate3.ReadOnly = True
        Me.TAfunctiondate3.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate3.TabIndex = 1477
        Me.TAfunctiondate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TACurrentime3
        '
        Me.TACurrentime3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime3.Location = New System.Drawing.Point(263, 122)
        Me.TACurrentime3.Name = "TACurrentime3"
        Me.TACurrentime3.ReadOnly = True
        Me.TACurrentime3.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime3.TabIndex = 1475
        Me.TACurrentime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer3
        '
        Me.TAfunctiontimer3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer3.Location = New System.Drawing.Point(263, 154)
        Me.TAfunctiontimer3.Name = "TAfunctiontimer3"
        Me.TAfunctiontimer3.ReadOnly = True
        Me.TAfunctiontimer3.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer3.TabIndex = 1474
        Me.TAfunctiontimer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaCurrentdate2
        '
        Me.TaCurrentdate2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TaCurrentdate2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaCurrentdate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaCurrentdate2.Location = New System.Drawing.Point(206, 55)
        Me.TaCurrentdate2.Name = "TaCurrentdate2"
        Me.TaCurrentdate2.ReadOnly = True
        Me.TaCurrentdate2.Size = New System.Drawing.Size(52, 18)
        Me.TaCurrentdate2.TabIndex = 1472
        Me.TaCurrentdate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiondate2
        '
        Me.TAfunctiondate2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate2.Location = New System.Drawing.Point(206, 89)
        Me.TAfunctiondate2.Name = "TAfunctiondate2"
        Me.TAfunctiondate2.ReadOnly = True
        Me.TAfunctiondate2.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate2.TabIndex = 1473
        Me.TAfunctiondate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TACurrentime2
        '
        Me.TACurrentime2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime2.Location = New System.Drawing.Point(206, 122)
        Me.TACurrentime2.Name = "TACurrentime2"
        Me.TACurrentime2.ReadOnly = True
        Me.TACurrentime2.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime2.TabIndex = 1471
        Me.TACurrentime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer2
        '
        Me.TAfunctiontimer2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer2.Location = New System.Drawing.Point(206, 154)
        Me.TAfunctiontimer2.Name = "TAfunctiontimer2"
        Me.TAfunctiontimer2.ReadOnly = True
        Me.TAfunctiontimer2.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer2.TabIndex = 1470
        Me.TAfunctiontimer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'currendatelb
        '
        Me.currendatelb.AutoSize = True
        Me.currendatelb.BackColor = System.Drawing.Color.Black
        Me.currendatelb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.currendatelb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currendatelb.ForeColor = System.Drawing.Color.Gainsboro
        Me.currendatelb.Location = New System.Drawing.Point(15, 56)
        Me.currendatelb.Name = "currendatelb"
        Me.currendatelb.Size = New System.Drawing.Size(68, 15)
        Me.currendatelb.TabIndex = 1466
        Me.currendatelb.Text = "Todays date:"
        '
        'TaCurrentdate
        '
        Me.TaCurrentdate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TaCurrentdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaCurrentdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaCurrentdate.Location = New System.Drawing.Point(149, 55)
        Me.TaCurrentdate.Name = "TaCurrentdate"
        Me.TaCurrentdate.ReadOnly = True
        Me.TaCurrentdate.Size = New System.Drawing.Size(52, 18)
        Me.TaCurrentdate.TabIndex = 1467
        Me.TaCurrentdate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'currendate
        '
        Me.currendate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.currendate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.currendate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currendate.Location = New System.Drawing.Point(92, 55)
        Me.currendate.Name = "currendate"
        Me.currendate.ReadOnly = True
        Me.currendate.Size = New System.Drawing.Size(52, 18)
        Me.currendate.TabIndex = 1467
        Me.currendate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'funtiondatelb
        '
        Me.funtiondatelb.AutoSize = True
        Me.funtiondatelb.BackColor = System.Drawing.Color.Black
        Me.funtiondatelb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.funtiondatelb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.funtiondatelb.ForeColor = System.Drawing.Color.Gainsboro
        Me.funtiondatelb.Location = New System.Drawing.Point(15, 91)
        Me.funtiondatelb.Name = "funtiondatelb"
        Me.funtiondatelb.Size = New System.Drawing.Size(66, 15)
        Me.funtiondatelb.TabIndex = 1469
        Me.funtiondatelb.Text = "Start Date:   "
        '
        'currentimelb
        '
        Me.currentimelb.AutoSize = True
        Me.currentimelb.BackColor = System.Drawing.Color.Black
        Me.currentimelb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.currentimelb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentimelb.ForeColor = System.Drawing.Color.Gainsboro
        Me.currentimelb.Location = New System.Drawing.Point(15, 124)
        Me.currentimelb.Name = "currentimelb"
        Me.currentimelb.Size = New System.Drawing.Size(67, 15)
        Me.currentimelb.TabIndex = 1452
        Me.currentimelb.Text = "Actual Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TAfunctiondate
        '
        Me.TAfunctiondate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiondate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiondate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiondate.Location = New System.Drawing.Point(149, 89)
        Me.TAfunctiondate.Name = "TAfunctiondate"
        Me.TAfunctiondate.ReadOnly = True
        Me.TAfunctiondate.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiondate.TabIndex = 1468
        Me.TAfunctiondate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'funtiontimerlb
        '
        Me.funtiontimerlb.AutoSize = True
        Me.funtiontimerlb.BackColor = System.Drawing.Color.Black
        Me.funtiontimerlb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.funtiontimerlb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.funtiontimerlb.ForeColor = System.Drawing.Color.Gainsboro
        Me.funtiontimerlb.Location = New System.Drawing.Point(15, 155)
        Me.funtiontimerlb.Name = "funtiontimerlb"
        Me.funtiontimerlb.Size = New System.Drawing.Size(66, 15)
        Me.funtiontimerlb.TabIndex = 1449
        Me.funtiontimerlb.Text = "Start Time:   "
        '
        'TACurrentime
        '
        Me.TACurrentime.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TACurrentime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TACurrentime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TACurrentime.Location = New System.Drawing.Point(149, 122)
        Me.TACurrentime.Name = "TACurrentime"
        Me.TACurrentime.ReadOnly = True
        Me.TACurrentime.Size = New System.Drawing.Size(52, 18)
        Me.TACurrentime.TabIndex = 1451
        Me.TACurrentime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'functiondate
        '
        Me.functiondate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.functiondate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functiondate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functiondate.Location = New System.Drawing.Point(92, 89)
        Me.functiondate.Name = "functiondate"
        Me.functiondate.ReadOnly = True
        Me.functiondate.Size = New System.Drawing.Size(52, 18)
        Me.functiondate.TabIndex = 1468
        Me.functiondate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAfunctiontimer
        '
        Me.TAfunctiontimer.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TAfunctiontimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAfunctiontimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAfunctiontimer.Location = New System.Drawing.Point(149, 154)
        Me.TAfunctiontimer.Name = "TAfunctiontimer"
        Me.TAfunctiontimer.ReadOnly = True
        Me.TAfunctiontimer.Size = New System.Drawing.Size(52, 18)
        Me.TAfunctiontimer.TabIndex = 1450
        Me.TAfunctiontimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'currentime
        '
        Me.currentime.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.currentime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.currentime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentime.Location = New System.Drawing.Point(92, 122)
        Me.currentime.Name = "currentime"
        Me.currentime.ReadOnly = True
        Me.currentime.Size = New System.Drawing.Size(52, 18)
        Me.currentime.TabIndex = 1451
        Me.currentime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'functiontimer
        '
        Me.functiontimer.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.functiontimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.functiontimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functiontimer.Location = New System.Drawing.Point(92, 154)
        Me.functiontimer.Name = "functiontimer"
        Me.functiontimer.ReadOnly = True
        Me.functiontimer.Size = New System.Drawing.Size(52, 18)
        Me.functiontimer.TabIndex = 1450
        Me.functiontimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'trackPlayer8Played
        '
        Me.trackPlayer8Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer8Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer8Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer8Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer8Played.Location = New System.Drawing.Point(806, 568)
        Me.trackPlayer8Played.Name = "trackPlayer8Played"
        Me.trackPlayer8Played.ReadOnly = True
        Me.trackPlayer8Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer8Played.TabIndex = 1081
        Me.trackPlayer8Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer7Played
        '
        Me.trackPlayer7Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer7Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer7Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer7Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer7Played.Location = New System.Drawing.Point(806, 550)
        Me.trackPlayer7Played.Name = "trackPlayer7Played"
        Me.trackPlayer7Played.ReadOnly = True
        Me.trackPlayer7Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer7Played.TabIndex = 1078
        Me.trackPlayer7Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer6Played
        '
        Me.trackPlayer6Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer6Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer6Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer6Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer6Played.Location = New System.Drawing.Point(806, 532)
        Me.trackPlayer6Played.Name = "trackPlayer6Played"
        Me.trackPlayer6Played.ReadOnly = True
        Me.trackPlayer6Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer6Played.TabIndex = 1089
        Me.trackPlayer6Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer5Played
        '
        Me.trackPlayer5Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer5Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer5Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer5Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer5Played.Location = New System.Drawing.Point(806, 514)
        Me.trackPlayer5Played.Name = "trackPlayer5Played"
        Me.trackPlayer5Played.ReadOnly = True
        Me.trackPlayer5Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer5Played.TabIndex = 1087
        Me.trackPlayer5Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer4Played
        '
        Me.trackPlayer4Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer4Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer4Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer4Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer4Played.Location = New System.Drawing.Point(806, 496)
        Me.trackPlayer4Played.Name = "trackPlayer4Played"
        Me.trackPlayer4Played.ReadOnly = True
        Me.trackPlayer4Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer4Played.TabIndex = 1085
        Me.trackPlayer4Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer3Played
        '
        Me.trackPlayer3Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer3Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer3Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer3Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer3Played.Location = New System.Drawing.Point(806, 478)
        Me.trackPlayer3Played.Name = "trackPlayer3Played"
        Me.trackPlayer3Played.ReadOnly = True
        Me.trackPlayer3Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer3Played.TabIndex = 1083
        Me.trackPlayer3Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer2Played
        '
        Me.trackPlayer2Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer2Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer2Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer2Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer2Played.Location = New System.Drawing.Point(806, 459)
        Me.trackPlayer2Played.Name = "trackPlayer2Played"
        Me.trackPlayer2Played.ReadOnly = True
        Me.trackPlayer2Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer2Played.TabIndex = 1081
        Me.trackPlayer2Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer1Played
        '
        Me.trackPlayer1Played.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer1Played.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer1Played.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer1Played.ForeColor = System.Drawing.Color.White
        Me.trackPlayer1Played.Location = New System.Drawing.Point(806, 441)
        Me.trackPlayer1Played.Name = "trackPlayer1Played"
        Me.trackPlayer1Played.ReadOnly = True
        Me.trackPlayer1Played.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer1Played.TabIndex = 1078
        Me.trackPlayer1Played.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer8Notplay
        '
        Me.trackPlayer8Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer8Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer8Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer8Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer8Notplay.Location = New System.Drawing.Point(770, 568)
        Me.trackPlayer8Notplay.Name = "trackPlayer8Notplay"
        Me.trackPlayer8Notplay.ReadOnly = True
        Me.trackPlayer8Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer8Notplay.TabIndex = 1081
        Me.trackPlayer8Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer7Notplay
        '
        Me.trackPlayer7Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer7Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer7Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer7Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer7Notplay.Location = New System.Drawing.Point(770, 550)
        Me.trackPlayer7Notplay.Name = "trackPlayer7Notplay"
        Me.trackPlayer7Notplay.ReadOnly = True
        Me.trackPlayer7Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer7Notplay.TabIndex = 1078
        Me.trackPlayer7Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(710, 458)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 13)
        Me.Label20.TabIndex = 1137
        Me.Label20.Text = "2:"
        '
        'trackPlayer6Notplay
        '
        Me.trackPlayer6Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer6Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer6Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer6Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer6Notplay.Location = New System.Drawing.Point(770, 532)
        Me.trackPlayer6Notplay.Name = "trackPlayer6Notplay"
        Me.trackPlayer6Notplay.ReadOnly = True
        Me.trackPlayer6Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer6Notplay.TabIndex = 1089
        Me.trackPlayer6Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(710, 439)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 13)
        Me.Label21.TabIndex = 1136
        Me.Label21.Text = "1:"
        '
        'TrackAtransnNotp8
        '
        Me.TrackAtransnNotp8.Location = New System.Drawing.Point(181, 578)
        Me.TrackAtransnNotp8.Name = "TrackAtransnNotp8"
        Me.TrackAtransnNotp8.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp8.TabIndex = 1195
        '
        'trackPlayer5Notplay
        '
        Me.trackPlayer5Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer5Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer5Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer5Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer5Notplay.Location = New System.Drawing.Point(770, 514)
        Me.trackPlayer5Notplay.Name = "trackPlayer5Notplay"
        Me.trackPlayer5Notplay.ReadOnly = True
        Me.trackPlayer5Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer5Notplay.TabIndex = 1087
        Me.trackPlayer5Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(708, 385)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 26)
        Me.Label9.TabIndex = 1522
        Me.Label9.Text = "Tracks Left to Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciones restantes a Sonar."
        '
        'trackPlayer4Notplay
        '
        Me.trackPlayer4Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer4Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer4Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer4Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer4Notplay.Location = New System.Drawing.Point(770, 496)
        Me.trackPlayer4Notplay.Name = "trackPlayer4Notplay"
        Me.trackPlayer4Notplay.ReadOnly = True
        Me.trackPlayer4Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer4Notplay.TabIndex = 1085
        Me.trackPlayer4Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackAtransnNotp7
        '
        Me.TrackAtransnNotp7.Location = New System.Drawing.Point(155, 578)
        Me.TrackAtransnNotp7.Name = "TrackAtransnNotp7"
        Me.TrackAtransnNotp7.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp7.TabIndex = 1194
        '
        'trackPlayer3Notplay
        '
        Me.trackPlayer3Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer3Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer3Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer3Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer3Notplay.Location = New System.Drawing.Point(770, 478)
        Me.trackPlayer3Notplay.Name = "trackPlayer3Notplay"
        Me.trackPlayer3Notplay.ReadOnly = True
        Me.trackPlayer3Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer3Notplay.TabIndex = 1083
        Me.trackPlayer3Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer2Notplay
        '
        Me.trackPlayer2Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer2Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer2Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer2Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer2Notplay.Location = New System.Drawing.Point(769, 459)
        Me.trackPlayer2Notplay.Name = "trackPlayer2Notplay"
        Me.trackPlayer2Notplay.ReadOnly = True
        Me.trackPlayer2Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer2Notplay.TabIndex = 1081
        Me.trackPlayer2Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer1Notplay
        '
        Me.trackPlayer1Notplay.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer1Notplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer1Notplay.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer1Notplay.ForeColor = System.Drawing.Color.White
        Me.trackPlayer1Notplay.Location = New System.Drawing.Point(769, 441)
        Me.trackPlayer1Notplay.Name = "trackPlayer1Notplay"
        Me.trackPlayer1Notplay.ReadOnly = True
        Me.trackPlayer1Notplay.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer1Notplay.TabIndex = 1078
        Me.trackPlayer1Notplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer8
        '
        Me.trackPlayer8.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer8.ForeColor = System.Drawing.Color.White
        Me.trackPlayer8.Location = New System.Drawing.Point(735, 568)
        Me.trackPlayer8.Name = "trackPlayer8"
        Me.trackPlayer8.ReadOnly = True
        Me.trackPlayer8.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer8.TabIndex = 1103
        Me.trackPlayer8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer7
        '
        Me.trackPlayer7.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer7.ForeColor = System.Drawing.Color.White
        Me.trackPlayer7.Location = New System.Drawing.Point(735, 550)
        Me.trackPlayer7.Name = "trackPlayer7"
        Me.trackPlayer7.ReadOnly = True
        Me.trackPlayer7.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer7.TabIndex = 1101
        Me.trackPlayer7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(710, 512)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 13)
        Me.Label17.TabIndex = 1140
        Me.Label17.Text = "5:"
        '
        'trackPlayer6
        '
        Me.trackPlayer6.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer6.ForeColor = System.Drawing.Color.White
        Me.trackPlayer6.Location = New System.Drawing.Point(735, 532)
        Me.trackPlayer6.Name = "trackPlayer6"
        Me.trackPlayer6.ReadOnly = True
        Me.trackPlayer6.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer6.TabIndex = 1107
        Me.trackPlayer6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackAtransnNotp3
        '
        Me.TrackAtransnNotp3.Location = New System.Drawing.Point(58, 578)
        Me.TrackAtransnNotp3.Name = "TrackAtransnNotp3"
        Me.TrackAtransnNotp3.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp3.TabIndex = 1082
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(710, 495)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 13)
        Me.Label18.TabIndex = 1139
        Me.Label18.Text = "4:"
        '
        'trackPlayer5
        '
        Me.trackPlayer5.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer5.ForeColor = System.Drawing.Color.White
        Me.trackPlayer5.Location = New System.Drawing.Point(735, 514)
        Me.trackPlayer5.Name = "trackPlayer5"
        Me.trackPlayer5.ReadOnly = True
        Me.trackPlayer5.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer5.TabIndex = 1106
        Me.trackPlayer5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackAtransnNotp2
        '
        Me.TrackAtransnNotp2.Location = New System.Drawing.Point(34, 578)
        Me.TrackAtransnNotp2.Name = "TrackAtransnNotp2"
        Me.TrackAtransnNotp2.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp2.TabIndex = 1080
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(710, 477)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 13)
        Me.Label19.TabIndex = 1138
        Me.Label19.Text = "3:"
        '
        'trackPlayer4
        '
        Me.trackPlayer4.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer4.ForeColor = System.Drawing.Color.White
        Me.trackPlayer4.Location = New System.Drawing.Point(735, 496)
        Me.trackPlayer4.Name = "trackPlayer4"
        Me.trackPlayer4.ReadOnly = True
        Me.trackPlayer4.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer4.TabIndex = 1105
        Me.trackPlayer4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer3
        '
        Me.trackPlayer3.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer3.ForeColor = System.Drawing.Color.White
        Me.trackPlayer3.Location = New System.Drawing.Point(735, 478)
        Me.trackPlayer3.Name = "trackPlayer3"
        Me.trackPlayer3.ReadOnly = True
        Me.trackPlayer3.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer3.TabIndex = 1104
        Me.trackPlayer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackAtransnNotp4
        '
        Me.TrackAtransnNotp4.Location = New System.Drawing.Point(82, 578)
        Me.TrackAtransnNotp4.Name = "TrackAtransnNotp4"
        Me.TrackAtransnNotp4.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp4.TabIndex = 1084
        '
        'trackPlayer2
        '
        Me.trackPlayer2.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer2.ForeColor = System.Drawing.Color.White
        Me.trackPlayer2.Location = New System.Drawing.Point(735, 459)
        Me.trackPlayer2.Name = "trackPlayer2"
        Me.trackPlayer2.ReadOnly = True
        Me.trackPlayer2.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer2.TabIndex = 1103
        Me.trackPlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trackPlayer1
        '
        Me.trackPlayer1.BackColor = System.Drawing.Color.LemonChiffon
        Me.trackPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trackPlayer1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackPlayer1.ForeColor = System.Drawing.Color.White
        Me.trackPlayer1.Location = New System.Drawing.Point(735, 441)
        Me.trackPlayer1.Name = "trackPlayer1"
        Me.trackPlayer1.ReadOnly = True
        Me.trackPlayer1.Size = New System.Drawing.Size(30, 10)
        Me.trackPlayer1.TabIndex = 1101
        Me.trackPlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackAtransnNotp5
        '
        Me.TrackAtransnNotp5.Location = New System.Drawing.Point(106, 578)
        Me.TrackAtransnNotp5.Name = "TrackAtransnNotp5"
        Me.TrackAtransnNotp5.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp5.TabIndex = 1086
        '
        'TrackAtransnNotp6
        '
        Me.TrackAtransnNotp6.Location = New System.Drawing.Point(131, 578)
        Me.TrackAtransnNotp6.Name = "TrackAtransnNotp6"
        Me.TrackAtransnNotp6.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp6.TabIndex = 1088
        '
        'TIdown
        '
        Me.TIdown.BackColor = System.Drawing.Color.Transparent
        Me.TIdown.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.TIdown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TIdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TIdown.Image = My.Resources.Resources.application_put
        Me.TIdown.Location = New System.Drawing.Point(421, -4)
        Me.TIdown.Name = "TIdown"
        Me.TIdown.Size = New System.Drawing.Size(0, 0)
        Me.TIdown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TIdown.TabIndex = 1520
        Me.TIdown.TabStop = False
        Me.TIdown.Visible = False
        '
        'TIClosebtn1
        '
        Me.TIClosebtn1.BackColor = System.Drawing.Color.Transparent
        Me.TIClosebtn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TIClosebtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TIClosebtn1.Image = My.Resources.Resources.power_off
        Me.TIClosebtn1.Location = New System.Drawing.Point(425, 278)
        Me.TIClosebtn1.Name = "TIClosebtn1"
        Me.TIClosebtn1.Size = New System.Drawing.Size(16, 16)
        Me.TIClosebtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TIClosebtn1.TabIndex = 1519
        Me.TIClosebtn1.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(710, 532)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 13)
        Me.Label16.TabIndex = 1141
        Me.Label16.Text = "6:"
        '
        'TrackAtransnNotp1
        '
        Me.TrackAtransnNotp1.BackColor = System.Drawing.Color.White
        Me.TrackAtransnNotp1.ForeColor = System.Drawing.Color.Black
        Me.TrackAtransnNotp1.Location = New System.Drawing.Point(10, 578)
        Me.TrackAtransnNotp1.Name = "TrackAtransnNotp1"
        Me.TrackAtransnNotp1.Size = New System.Drawing.Size(16, 20)
        Me.TrackAtransnNotp1.TabIndex = 1079
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(710, 549)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 13)
        Me.Label52.TabIndex = 1144
        Me.Label52.Text = "7:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(710, 566)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(16, 13)
        Me.Label53.TabIndex = 1144
        Me.Label53.Text = "8:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label119.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(145, 516)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(102, 26)
        Me.Label119.TabIndex = 1475
        Me.Label119.Text = "Random Selection 2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Alazar 2:"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIClosebtn2
        '
        Me.TIClosebtn2.BackColor = System.Drawing.Color.Transparent
        Me.TIClosebtn2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.TIClosebtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TIClosebtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TIClosebtn2.Image = My.Resources.Resources.power_off
        Me.TIClosebtn2.Location = New System.Drawing.Point(424, 581)
        Me.TIClosebtn2.Name = "TIClosebtn2"
        Me.TIClosebtn2.Size = New System.Drawing.Size(16, 16)
        Me.TIClosebtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TIClosebtn2.TabIndex = 1503
        Me.TIClosebtn2.TabStop = False
        '
        'InfoPic8
        '
        Me.InfoPic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic8.Location = New System.Drawing.Point(648, 535)
        Me.InfoPic8.Name = "InfoPic8"
        Me.InfoPic8.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic8.TabIndex = 1474
        Me.InfoPic8.TabStop = False
        '
        'InfoPic7
        '
        Me.InfoPic7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic7.Location = New System.Drawing.Point(599, 535)
        Me.InfoPic7.Name = "InfoPic7"
        Me.InfoPic7.Size = New System.Drawing.Size(42, 43)
        Me.InfoPic7.TabIndex = 1473
        Me.InfoPic7.TabStop = False
        '
        'InfoPic6
        '
        Me.InfoPic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
