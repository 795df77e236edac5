Partial Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    'NOTEs: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TabPage13.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(0, 0)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "I Prog"
        '
        'GotoNextPage
        '
        Me.GotoNextPage.AutoSize = True
        Me.GotoNextPage.BackColor = System.Drawing.Color.Transparent
        Me.GotoNextPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GotoNextPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoNextPage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotoNextPage.ForeColor = System.Drawing.Color.White
        Me.GotoNextPage.Location = New System.Drawing.Point(225, 474)
        Me.GotoNextPage.Name = "GotoNextPage"
        Me.GotoNextPage.Size = New System.Drawing.Size(14, 15)
        Me.GotoNextPage.TabIndex = 1773
        Me.GotoNextPage.Text = ">"
        Me.GotoNextPage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.BackColor = System.Drawing.Color.Transparent
        Me.Label559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label559.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label559.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.White
        Me.Label559.Location = New System.Drawing.Point(16, 392)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(85, 15)
        Me.Label559.TabIndex = 1709
        Me.Label559.Text = "Search or Write." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MsFSingleGoEjec
        '
        Me.MsFSingleGoEjec.BackColor = System.Drawing.Color.Transparent
        Me.MsFSingleGoEjec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MsFSingleGoEjec.FlatAppearance.BorderSize = 0
        Me.MsFSingleGoEjec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MsFSingleGoEjec.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.MsFSingleGoEjec.Location = New System.Drawing.Point(222, 421)
        Me.MsFSingleGoEjec.Name = "MsFSingleGoEjec"
        Me.MsFSingleGoEjec.Size = New System.Drawing.Size(18, 17)
        Me.MsFSingleGoEjec.TabIndex = 1708
        Me.MsFSingleGoEjec.UseVisualStyleBackColor = False
        '
        'MFuntSingSearch2
        '
        Me.MFuntSingSearch2.BackColor = System.Drawing.SystemColors.Info
        Me.MFuntSingSearch2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFuntSingSearch2.Location = New System.Drawing.Point(49, 471)
        Me.MFuntSingSearch2.Name = "MFuntSingSearch2"
        Me.MFuntSingSearch2.Size = New System.Drawing.Size(171, 21)
        Me.MFuntSingSearch2.TabIndex = 1705
        '
        'doMsearch2
        '
        Me.doMsearch2.AutoSize = True
        Me.doMsearch2.FlatAppearance.BorderSize = 0
        Me.doMsearch2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMsearch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMsearch2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMsearch2.ForeColor = System.Drawing.Color.White
        Me.doMsearch2.Location = New System.Drawing.Point(6, 461)
        Me.doMsearch2.Name = "doMsearch2"
        Me.doMsearch2.Size = New System.Drawing.Size(33, 17)
        Me.doMsearch2.TabIndex = 1704
        Me.doMsearch2.Text = "IT:"
        Me.doMsearch2.UseVisualStyleBackColor = True
        '
        'MFuntSingSearch
        '
        Me.MFuntSingSearch.BackColor = System.Drawing.SystemColors.Info
        Me.MFuntSingSearch.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFuntSingSearch.Location = New System.Drawing.Point(49, 446)
        Me.MFuntSingSearch.Name = "MFuntSingSearch"
        Me.MFuntSingSearch.Size = New System.Drawing.Size(171, 21)
        Me.MFuntSingSearch.TabIndex = 1703
        '
        'mouseSingActnOpt1
        '
        Me.mouseSingActnOpt1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseSingActnOpt1.Location = New System.Drawing.Point(69, 418)
        Me.mouseSingActnOpt1.MaxLength = 2
        Me.mouseSingActnOpt1.Name = "mouseSingActnOpt1"
        Me.mouseSingActnOpt1.Size = New System.Drawing.Size(26, 22)
        Me.mouseSingActnOpt1.TabIndex = 1701
        Me.mouseSingActnOpt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mouseSinglePosY
        '
        Me.mouseSinglePosY.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseSinglePosY.Location = New System.Drawing.Point(181, 418)
        Me.mouseSinglePosY.MaxLength = 4
        Me.mouseSinglePosY.Name = "mouseSinglePosY"
        Me.mouseSinglePosY.Size = New System.Drawing.Size(39, 22)
        Me.mouseSinglePosY.TabIndex = 1698
        Me.mouseSinglePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mouseSinglePosX
        '
        Me.mouseSinglePosX.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseSinglePosX.Location = New System.Drawing.Point(121, 418)
        Me.mouseSinglePosX.MaxLength = 4
        Me.mouseSinglePosX.Name = "mouseSinglePosX"
        Me.mouseSinglePosX.Size = New System.Drawing.Size(39, 22)
        Me.mouseSinglePosX.TabIndex = 1697
        Me.mouseSinglePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.BackColor = System.Drawing.Color.Transparent
        Me.Label561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label561.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label561.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.ForeColor = System.Drawing.Color.White
        Me.Label561.Location = New System.Drawing.Point(101, 422)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(17, 15)
        Me.Label561.TabIndex = 1699
        Me.Label561.Text = "x:"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label562.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label562.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.White
        Me.Label562.Location = New System.Drawing.Point(163, 422)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(17, 15)
        Me.Label562.TabIndex = 1700
        Me.Label562.Text = "y:"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.BackColor = System.Drawing.Color.Transparent
        Me.Label515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label515.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label515.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.White
        Me.Label515.Location = New System.Drawing.Point(36, 150)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(96, 15)
        Me.Label515.TabIndex = 1671
        Me.Label515.Text = "1 Left Mouse Click."
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.BackColor = System.Drawing.Color.Transparent
        Me.Label522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label522.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label522.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.White
        Me.Label522.Location = New System.Drawing.Point(199, 215)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(28, 15)
        Me.Label522.TabIndex = 1683
        Me.Label522.Text = "20 s"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.BackColor = System.Drawing.Color.Transparent
        Me.Label521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label521.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label521.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.White
        Me.Label521.Location = New System.Drawing.Point(199, 185)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(28, 15)
        Me.Label521.TabIndex = 1682
        Me.Label521.Text = "13 s"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Red
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button63.Location = New System.Drawing.Point(16, 382)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(210, 1)
        Me.Button63.TabIndex = 1681
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.BackColor = System.Drawing.Color.Transparent
        Me.Label520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label520.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label520.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.White
        Me.Label520.Location = New System.Drawing.Point(16, 336)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(59, 13)
        Me.Label520.TabIndex = 1680
        Me.Label520.Text = "Searching for?"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MFuntSearch2
        '
        Me.MFuntSearch2.BackColor = System.Drawing.SystemColors.Info
        Me.MFuntSearch2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFuntSearch2.Location = New System.Drawing.Point(16, 352)
        Me.MFuntSearch2.Name = "MFuntSearch2"
        Me.MFuntSearch2.Size = New System.Drawing.Size(207, 21)
        Me.MFuntSearch2.TabIndex = 1679
        '
        'mouseOutGo
        '
        Me.mouseOutGo.BackColor = System.Drawing.Color.LawnGreen
        Me.mouseOutGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mouseOutGo.FlatAppearance.BorderSize = 0
        Me.mouseOutGo.Image = Global.PELNELIA.My.Resources.Resources.mouse
        Me.mouseOutGo.Location = New System.Drawing.Point(16, 181)
        Me.mouseOutGo.Name = "mouseOutGo"
        Me.mouseOutGo.Size = New System.Drawing.Size(18, 17)
        Me.mouseOutGo.TabIndex = 1660
        Me.mouseOutGo.UseVisualStyleBackColor = False
        '
        'mouseGo
        '
        Me.mouseGo.BackColor = System.Drawing.Color.LawnGreen
        Me.mouseGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mouseGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mouseGo.FlatAppearance.BorderSize = 0
        Me.mouseGo.Image = Global.PELNELIA.My.Resources.Resources.mouse
        Me.mouseGo.Location = New System.Drawing.Point(16, 149)
        Me.mouseGo.Name = "mouseGo"
        Me.mouseGo.Size = New System.Drawing.Size(18, 17)
        Me.mouseGo.TabIndex = 1659
        Me.mouseGo.UseVisualStyleBackColor = False
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.BackColor = System.Drawing.Color.Transparent
        Me.Label519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label519.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label519.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.White
        Me.Label519.Location = New System.Drawing.Point(16, 292)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(59, 13)
        Me.Label519.TabIndex = 1677
        Me.Label519.Text = "Search Engine."
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mousePosY
        '
        Me.mousePosY.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosY.Location = New System.Drawing.Point(135, 110)
        Me.mousePosY.MaxLength = 4
        Me.mousePosY.Name = "mousePosY"
        Me.mousePosY.Size = New System.Drawing.Size(39, 22)
        Me.mousePosY.TabIndex = 1658
        Me.mousePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.BackColor = System.Drawing.Color.Transparent
        Me.Label518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label518.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label518.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.White
        Me.Label518.Location = New System.Drawing.Point(36, 214)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(101, 15)
        Me.Label518.TabIndex = 1676
        Me.Label518.Text = "2 Left Mouse Clicks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mousePosX
        '
        Me.mousePosX.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosX.Location = New System.Drawing.Point(70, 110)
        Me.mousePosX.MaxLength = 4
        Me.mousePosX.Name = "mousePosX"
        Me.mousePosX.Size = New System.Drawing.Size(39, 22)
        Me.mousePosX.TabIndex = 1657
        Me.mousePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mouseOutGo2
        '
        Me.mouseOutGo2.BackColor = System.Drawing.Color.LawnGreen
        Me.mouseOutGo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mouseOutGo2.FlatAppearance.BorderSize = 0
        Me.mouseOutGo2.Image = Global.PELNELIA.My.Resources.Resources.mouse
        Me.mouseOutGo2.Location = New System.Drawing.Point(16, 213)
        Me.mouseOutGo2.Name = "mouseOutGo2"
        Me.mouseOutGo2.Size = New System.Drawing.Size(18, 17)
        Me.mouseOutGo2.TabIndex = 1675
        Me.mouseOutGo2.UseVisualStyleBackColor = False
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.BackColor = System.Drawing.Color.Transparent
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label508.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label508.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.White
        Me.Label508.Location = New System.Drawing.Point(50, 113)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(17, 15)
        Me.Label508.TabIndex = 1664
        Me.Label508.Text = "x:"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'doMsearch
        '
        Me.doMsearch.AutoSize = True
        Me.doMsearch.FlatAppearance.BorderSize = 0
        Me.doMsearch.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMsearch.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMsearch.ForeColor = System.Drawing.Color.White
        Me.doMsearch.Location = New System.Drawing.Point(17, 270)
        Me.doMsearch.Name = "doMsearch"
        Me.doMsearch.Size = New System.Drawing.Size(82, 17)
        Me.doMsearch.TabIndex = 1674
        Me.doMsearch.Text = "Include Text."
        Me.doMsearch.UseVisualStyleBackColor = True
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.BackColor = System.Drawing.Color.Transparent
        Me.Label510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label510.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label510.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.White
        Me.Label510.Location = New System.Drawing.Point(117, 114)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(17, 15)
        Me.Label510.TabIndex = 1666
        Me.Label510.Text = "y:"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.BackColor = System.Drawing.Color.Transparent
        Me.Label517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label517.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label517.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.White
        Me.Label517.Location = New System.Drawing.Point(16, 249)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(85, 15)
        Me.Label517.TabIndex = 1673
        Me.Label517.Text = "Search or Write." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.BackColor = System.Drawing.Color.Transparent
        Me.Label516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label516.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label516.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.White
        Me.Label516.Location = New System.Drawing.Point(36, 182)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(101, 15)
        Me.Label516.TabIndex = 1672
        Me.Label516.Text = "2 Left Mouse Clicks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MFuntSearch
        '
        Me.MFuntSearch.BackColor = System.Drawing.SystemColors.Info
        Me.MFuntSearch.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFuntSearch.Location = New System.Drawing.Point(16, 308)
        Me.MFuntSearch.Name = "MFuntSearch"
        Me.MFuntSearch.Size = New System.Drawing.Size(205, 21)
        Me.MFuntSearch.TabIndex = 1664
        '
        'mseSingleProChk
        '
        Me.mseSingleProChk.AutoSize = True
        Me.mseSingleProChk.FlatAppearance.BorderSize = 0
        Me.mseSingleProChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseSingleProChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseSingleProChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseSingleProChk.ForeColor = System.Drawing.Color.White
        Me.mseSingleProChk.Location = New System.Drawing.Point(6, 421)
        Me.mseSingleProChk.Name = "mseSingleProChk"
        Me.mseSingleProChk.Size = New System.Drawing.Size(64, 17)
        Me.mseSingleProChk.TabIndex = 1707
        Me.mseSingleProChk.Text = "Activate:"
        Me.mseSingleProChk.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.Black
        Me.TabPage14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage14.Controls.Add(Me.Label686)
        Me.TabPage14.Controls.Add(Me.Label685)
        Me.TabPage14.Controls.Add(Me.Label558)
        Me.TabPage14.Controls.Add(Me.mseSelectAllActive1)
        Me.TabPage14.Controls.Add(Me.mseSelectIT1)
        Me.TabPage14.Controls.Add(Me.MsFmultiGoEjec1)
        Me.TabPage14.Controls.Add(Me.Label541)
        Me.TabPage14.Controls.Add(Me.Label560)
        Me.TabPage14.Controls.Add(Me.mseMultiProChk5)
        Me.TabPage14.Controls.Add(Me.mseMultiProChk4)
        Me.TabPage14.Controls.Add(Me.mseMultiProChk3)
        Me.TabPage14.Controls.Add(Me.mseMultiProChk2)
        Me.TabPage14.Controls.Add(Me.mseMultiProChk1)
        Me.TabPage14.Controls.Add(Me.MmultFSearch5b)
        Me.TabPage14.Controls.Add(Me.doMmultiSearch5)
        Me.TabPage14.Controls.Add(Me.MmultFSearch5a)
        Me.TabPage14.Controls.Add(Me.Label538)
        Me.TabPage14.Controls.Add(Me.mouseActionOpt5)
        Me.TabPage14.Controls.Add(Me.mousePosYMult5)
        Me.TabPage14.Controls.Add(Me.mousePosXMult5)
        Me.TabPage14.Controls.Add(Me.Label539)
        Me.TabPage14.Controls.Add(Me.Label540)
        Me.TabPage14.Controls.Add(Me.MmultFSearch4b)
        Me.TabPage14.Controls.Add(Me.doMmultiSearch4)
        Me.TabPage14.Controls.Add(Me.MmultFSearch4a)
        Me.TabPage14.Controls.Add(Me.Label535)
        Me.TabPage14.Controls.Add(Me.mouseActionOpt4)
        Me.TabPage14.Controls.Add(Me.mousePosYMult4)
        Me.TabPage14.Controls.Add(Me.mousePosXMult4)
        Me.TabPage14.Controls.Add(Me.Label536)
        Me.TabPage14.Controls.Add(Me.Label537)
        Me.TabPage14.Controls.Add(Me.MmultFSearch3b)
        Me.TabPage14.Controls.Add(Me.doMmultiSearch3)
        Me.TabPage14.Controls.Add(Me.MmultFSearch3a)
        Me.TabPage14.Controls.Add(Me.Label532)
        Me.TabPage14.Controls.Add(Me.mouseActionOpt3)
        Me.TabPage14.Controls.Add(Me.mousePosYMult3)
        Me.TabPage14.Controls.Add(Me.mousePosXMult3)
        Me.TabPage14.Controls.Add(Me.Label533)
        Me.TabPage14.Controls.Add(Me.Label534)
        Me.TabPage14.Controls.Add(Me.MmultFSearch2b)
        Me.TabPage14.Controls.Add(Me.doMmultiSearch2)
        Me.TabPage14.Controls.Add(Me.MmultFSearch2a)
        Me.TabPage14.Controls.Add(Me.Label529)
        Me.TabPage14.Controls.Add(Me.mouseActionOpt2)
        Me.TabPage14.Controls.Add(Me.mousePosYMult2)
        Me.TabPage14.Controls.Add(Me.mousePosXMult2)
        Me.TabPage14.Controls.Add(Me.Label530)
        Me.TabPage14.Controls.Add(Me.Label531)
        Me.TabPage14.Controls.Add(Me.MmultFSearch1b)
        Me.TabPage14.Controls.Add(Me.doMmultiSearch1)
        Me.TabPage14.Controls.Add(Me.MmultFSearch1a)
        Me.TabPage14.Controls.Add(Me.Label523)
        Me.TabPage14.Controls.Add(Me.mouseActionOpt1)
        Me.TabPage14.Controls.Add(Me.mousePosYMult1)
        Me.TabPage14.Controls.Add(Me.mousePosXMult1)
        Me.TabPage14.Controls.Add(Me.Label98)
        Me.TabPage14.Controls.Add(Me.Label512)
        Me.TabPage14.Controls.Add(Me.Button79)
        Me.TabPage14.Controls.Add(Me.TextBox13)
        Me.TabPage14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(0, 0)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "II - Mult Prog"
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.Location = New System.Drawing.Point(209, 475)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(36, 10)
        Me.Label686.TabIndex = 1779
        Me.Label686.Text = "Select All"
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.BackColor = System.Drawing.Color.Transparent
        Me.Label685.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label685.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label685.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.ForeColor = System.Drawing.Color.White
        Me.Label685.Location = New System.Drawing.Point(51, 472)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(14, 15)
        Me.Label685.TabIndex = 1778
        Me.Label685.Text = "<"
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(2, 475)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(36, 10)
        Me.Label558.TabIndex = 1777
        Me.Label558.Text = "Select All"
        '
        'mseSelectAllActive1
        '
        Me.mseSelectAllActive1.BackColor = System.Drawing.Color.Transparent
        Me.mseSelectAllActive1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mseSelectAllActive1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseSelectAllActive1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.mseSelectAllActive1.FlatAppearance.BorderSize = 0
        Me.mseSelectAllActive1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseSelectAllActive1.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.mseSelectAllActive1.Location = New System.Drawing.Point(218, 458)
        Me.mseSelectAllActive1.Name = "mseSelectAllActive1"
        Me.mseSelectAllActive1.Size = New System.Drawing.Size(15, 15)
        Me.mseSelectAllActive1.TabIndex = 1776
        Me.mseSelectAllActive1.UseVisualStyleBackColor = False
        '
        'mseSelectIT1
        '
        Me.mseSelectIT1.BackColor = System.Drawing.Color.Transparent
        Me.mseSelectIT1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mseSelectIT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseSelectIT1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.mseSelectIT1.FlatAppearance.BorderSize = 0
        Me.mseSelectIT1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseSelectIT1.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.mseSelectIT1.Location = New System.Drawing.Point(9, 458)
        Me.mseSelectIT1.Name = "mseSelectIT1"
        Me.mseSelectIT1.Size = New System.Drawing.Size(15, 15)
        Me.mseSelectIT1.TabIndex = 1775
        Me.mseSelectIT1.UseVisualStyleBackColor = False
        '
        'MsFmultiGoEjec1
        '
        Me.MsFmultiGoEjec1.BackColor = System.Drawing.Color.LawnGreen
        Me.MsFmultiGoEjec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MsFmultiGoEjec1.FlatAppearance.BorderSize = 0
        Me.MsFmultiGoEjec1.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.MsFmultiGoEjec1.Location = New System.Drawing.Point(136, 469)
        Me.MsFmultiGoEjec1.Name = "MsFmultiGoEjec1"
        Me.MsFmultiGoEjec1.Size = New System.Drawing.Size(23, 21)
        Me.MsFmultiGoEjec1.TabIndex = 1774
        Me.MsFmultiGoEjec1.UseVisualStyleBackColor = False
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.BackColor = System.Drawing.Color.Transparent
        Me.Label541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label541.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label541.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.White
        Me.Label541.Location = New System.Drawing.Point(86, 472)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(49, 15)
        Me.Label541.TabIndex = 1773
        Me.Label541.Text = "Execute:"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label560.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label560.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.White
        Me.Label560.Location = New System.Drawing.Point(184, 472)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(14, 15)
        Me.Label560.TabIndex = 1772
        Me.Label560.Text = ">"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mseMultiProChk5
        '
        Me.mseMultiProChk5.AutoSize = True
        Me.mseMultiProChk5.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk5.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk5.Location = New System.Drawing.Point(210, 387)
        Me.mseMultiProChk5.Name = "mseMultiProChk5"
        Me.mseMultiProChk5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk5.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk5.TabIndex = 1771
        Me.mseMultiProChk5.Text = "AF:"
        Me.mseMultiProChk5.UseVisualStyleBackColor = True
        '
        'mseMultiProChk4
        '
        Me.mseMultiProChk4.AutoSize = True
        Me.mseMultiProChk4.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk4.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk4.Location = New System.Drawing.Point(210, 295)
        Me.mseMultiProChk4.Name = "mseMultiProChk4"
        Me.mseMultiProChk4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk4.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk4.TabIndex = 1770
        Me.mseMultiProChk4.Text = "AF:"
        Me.mseMultiProChk4.UseVisualStyleBackColor = True
        '
        'mseMultiProChk3
        '
        Me.mseMultiProChk3.AutoSize = True
        Me.mseMultiProChk3.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk3.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk3.Location = New System.Drawing.Point(210, 203)
        Me.mseMultiProChk3.Name = "mseMultiProChk3"
        Me.mseMultiProChk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk3.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk3.TabIndex = 1769
        Me.mseMultiProChk3.Text = "AF:"
        Me.mseMultiProChk3.UseVisualStyleBackColor = True
        '
        'mseMultiProChk2
        '
        Me.mseMultiProChk2.AutoSize = True
        Me.mseMultiProChk2.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk2.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk2.Location = New System.Drawing.Point(210, 110)
        Me.mseMultiProChk2.Name = "mseMultiProChk2"
        Me.mseMultiProChk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk2.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk2.TabIndex = 1768
        Me.mseMultiProChk2.Text = "AF:"
        Me.mseMultiProChk2.UseVisualStyleBackColor = True
        '
        'mseMultiProChk1
        '
        Me.mseMultiProChk1.AutoSize = True
        Me.mseMultiProChk1.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk1.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk1.Location = New System.Drawing.Point(210, 20)
        Me.mseMultiProChk1.Name = "mseMultiProChk1"
        Me.mseMultiProChk1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk1.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk1.TabIndex = 1767
        Me.mseMultiProChk1.Text = "AF:"
        Me.mseMultiProChk1.UseVisualStyleBackColor = True
        '
        'MmultFSearch5b
        '
        Me.MmultFSearch5b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch5b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch5b.Location = New System.Drawing.Point(38, 437)
        Me.MmultFSearch5b.Name = "MmultFSearch5b"
        Me.MmultFSearch5b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch5b.TabIndex = 1716
        '
        'doMmultiSearch5
        '
        Me.doMmultiSearch5.AutoSize = True
        Me.doMmultiSearch5.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch5.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch5.Location = New System.Drawing.Point(4, 426)
        Me.doMmultiSearch5.Name = "doMmultiSearch5"
        Me.doMmultiSearch5.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch5.TabIndex = 1715
        Me.doMmultiSearch5.Text = "IT:"
        Me.doMmultiSearch5.UseVisualStyleBackColor = True
        '
        'MmultFSearch5a
        '
        Me.MmultFSearch5a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch5a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch5a.Location = New System.Drawing.Point(38, 412)
        Me.MmultFSearch5a.Name = "MmultFSearch5a"
        Me.MmultFSearch5a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch5a.TabIndex = 1714
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label538.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label538.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.ForeColor = System.Drawing.Color.White
        Me.Label538.Location = New System.Drawing.Point(18, 387)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(18, 15)
        Me.Label538.TabIndex = 1713
        Me.Label538.Text = "5:"
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt5
        '
        Me.mouseActionOpt5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt5.Location = New System.Drawing.Point(38, 384)
        Me.mouseActionOpt5.MaxLength = 2
        Me.mouseActionOpt5.Name = "mouseActionOpt5"
        Me.mouseActionOpt5.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt5.TabIndex = 1712
        Me.mouseActionOpt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult5
        '
        Me.mousePosYMult5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult5.Location = New System.Drawing.Point(147, 384)
        Me.mousePosYMult5.MaxLength = 4
        Me.mousePosYMult5.Name = "mousePosYMult5"
        Me.mousePosYMult5.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult5.TabIndex = 1709
        Me.mousePosYMult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult5
        '
        Me.mousePosXMult5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult5.Location = New System.Drawing.Point(87, 384)
        Me.mousePosXMult5.MaxLength = 4
        Me.mousePosXMult5.Name = "mousePosXMult5"
        Me.mousePosXMult5.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult5.TabIndex = 1708
        Me.mousePosXMult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label539.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label539.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.White
        Me.Label539.Location = New System.Drawing.Point(67, 385)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(17, 15)
        Me.Label539.TabIndex = 1710
        Me.Label539.Text = "x:"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label540.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label540.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.White
        Me.Label540.Location = New System.Drawing.Point(129, 385)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(17, 15)
        Me.Label540.TabIndex = 1711
        Me.Label540.Text = "y:"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch4b
        '
        Me.MmultFSearch4b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch4b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch4b.Location = New System.Drawing.Point(38, 345)
        Me.MmultFSearch4b.Name = "MmultFSearch4b"
        Me.MmultFSearch4b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch4b.TabIndex = 1706
        '
        'doMmultiSearch4
        '
        Me.doMmultiSearch4.AutoSize = True
        Me.doMmultiSearch4.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch4.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch4.Location = New System.Drawing.Point(4, 333)
        Me.doMmultiSearch4.Name = "doMmultiSearch4"
        Me.doMmultiSearch4.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch4.TabIndex = 1705
        Me.doMmultiSearch4.Text = "IT:"
        Me.doMmultiSearch4.UseVisualStyleBackColor = True
        '
        'MmultFSearch4a
        '
        Me.MmultFSearch4a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch4a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch4a.Location = New System.Drawing.Point(38, 320)
        Me.MmultFSearch4a.Name = "MmultFSearch4a"
        Me.MmultFSearch4a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch4a.TabIndex = 1704
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.BackColor = System.Drawing.Color.Transparent
        Me.Label535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label535.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label535.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.White
        Me.Label535.Location = New System.Drawing.Point(18, 295)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(18, 15)
        Me.Label535.TabIndex = 1703
        Me.Label535.Text = "4:"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt4
        '
        Me.mouseActionOpt4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt4.Location = New System.Drawing.Point(38, 292)
        Me.mouseActionOpt4.MaxLength = 2
        Me.mouseActionOpt4.Name = "mouseActionOpt4"
        Me.mouseActionOpt4.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt4.TabIndex = 1702
        Me.mouseActionOpt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult4
        '
        Me.mousePosYMult4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult4.Location = New System.Drawing.Point(147, 292)
        Me.mousePosYMult4.MaxLength = 4
        Me.mousePosYMult4.Name = "mousePosYMult4"
        Me.mousePosYMult4.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult4.TabIndex = 1699
        Me.mousePosYMult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult4
        '
        Me.mousePosXMult4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult4.Location = New System.Drawing.Point(87, 292)
        Me.mousePosXMult4.MaxLength = 4
        Me.mousePosXMult4.Name = "mousePosXMult4"
        Me.mousePosXMult4.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult4.TabIndex = 1698
        Me.mousePosXMult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.BackColor = System.Drawing.Color.Transparent
        Me.Label536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label536.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label536.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.ForeColor = System.Drawing.Color.White
        Me.Label536.Location = New System.Drawing.Point(67, 293)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(17, 15)
        Me.Label536.TabIndex = 1700
        Me.Label536.Text = "x:"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label537.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label537.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.White
        Me.Label537.Location = New System.Drawing.Point(129, 293)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(17, 15)
        Me.Label537.TabIndex = 1701
        Me.Label537.Text = "y:"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch3b
        '
        Me.MmultFSearch3b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch3b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch3b.Location = New System.Drawing.Point(38, 253)
        Me.MmultFSearch3b.Name = "MmultFSearch3b"
        Me.MmultFSearch3b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch3b.TabIndex = 1696
        '
        'doMmultiSearch3
        '
        Me.doMmultiSearch3.AutoSize = True
        Me.doMmultiSearch3.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch3.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch3.Location = New System.Drawing.Point(4, 241)
        Me.doMmultiSearch3.Name = "doMmultiSearch3"
        Me.doMmultiSearch3.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch3.TabIndex = 1695
        Me.doMmultiSearch3.Text = "IT:"
        Me.doMmultiSearch3.UseVisualStyleBackColor = True
        '
        'MmultFSearch3a
        '
        Me.MmultFSearch3a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch3a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch3a.Location = New System.Drawing.Point(38, 228)
        Me.MmultFSearch3a.Name = "MmultFSearch3a"
        Me.MmultFSearch3a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch3a.TabIndex = 1694
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.BackColor = System.Drawing.Color.Transparent
        Me.Label532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label532.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label532.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.ForeColor = System.Drawing.Color.White
        Me.Label532.Location = New System.Drawing.Point(18, 203)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(18, 15)
        Me.Label532.TabIndex = 1693
        Me.Label532.Text = "3:"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt3
        '
        Me.mouseActionOpt3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt3.Location = New System.Drawing.Point(38, 200)
        Me.mouseActionOpt3.MaxLength = 2
        Me.mouseActionOpt3.Name = "mouseActionOpt3"
        Me.mouseActionOpt3.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt3.TabIndex = 1692
        Me.mouseActionOpt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult3
        '
        Me.mousePosYMult3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult3.Location = New System.Drawing.Point(147, 200)
        Me.mousePosYMult3.MaxLength = 4
        Me.mousePosYMult3.Name = "mousePosYMult3"
        Me.mousePosYMult3.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult3.TabIndex = 1689
        Me.mousePosYMult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult3
        '
        Me.mousePosXMult3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult3.Location = New System.Drawing.Point(87, 200)
        Me.mousePosXMult3.MaxLength = 4
        Me.mousePosXMult3.Name = "mousePosXMult3"
        Me.mousePosXMult3.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult3.TabIndex = 1688
        Me.mousePosXMult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.BackColor = System.Drawing.Color.Transparent
        Me.Label533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label533.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label533.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.White
        Me.Label533.Location = New System.Drawing.Point(67, 201)
        Me.Label533.Name = "Label533"
    End Sub

End Class
