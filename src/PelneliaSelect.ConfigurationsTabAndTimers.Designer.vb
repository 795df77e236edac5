Partial Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PelneliaSelect))
        Label555.ForeColor = Color.White
        Label555.Location = New System.Drawing.Point(19, 20)
        Label555.Name = "Label555"
        Label555.Size = New System.Drawing.Size(18, 15)
        Label555.TabIndex = 1725
        Label555.Text = "6:"
        Label555.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        mouseActionOpt6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mouseActionOpt6.Location = New System.Drawing.Point(39, 17)
        mouseActionOpt6.MaxLength = 2
        mouseActionOpt6.Name = "mouseActionOpt6"
        mouseActionOpt6.Size = New System.Drawing.Size(26, 22)
        mouseActionOpt6.TabIndex = 1724
        mouseActionOpt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mousePosYMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mousePosYMult6.Location = New System.Drawing.Point(148, 17)
        mousePosYMult6.MaxLength = 4
        mousePosYMult6.Name = "mousePosYMult6"
        mousePosYMult6.Size = New System.Drawing.Size(39, 22)
        mousePosYMult6.TabIndex = 1721
        mousePosYMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mousePosXMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mousePosXMult6.Location = New System.Drawing.Point(88, 17)
        mousePosXMult6.MaxLength = 4
        mousePosXMult6.Name = "mousePosXMult6"
        mousePosXMult6.Size = New System.Drawing.Size(39, 22)
        mousePosXMult6.TabIndex = 1720
        mousePosXMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label556.AutoSize = True
        Label556.BackColor = System.Drawing.Color.Transparent
        Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label556.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label556.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label556.ForeColor = System.Drawing.Color.White
        Label556.Location = New System.Drawing.Point(68, 20)
        Label556.Name = "Label556"
        Label556.Size = New System.Drawing.Size(17, 15)
        Label556.TabIndex = 1722
        Label556.Text = "x:"
        Label556.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label557.AutoSize = True
        Label557.BackColor = System.Drawing.Color.Transparent
        Label557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label557.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label557.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label557.ForeColor = System.Drawing.Color.White
        Label557.Location = New System.Drawing.Point(130, 20)
        Label557.Name = "Label557"
        Label557.Size = New System.Drawing.Size(17, 15)
        Label557.TabIndex = 1723
        Label557.Text = "y:"
        Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.White
        Label20.Location = New System.Drawing.Point(16, 243)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(67, 11)
        Label20.TabIndex = 2057
        Label20.Text = "Web Preview On:"
        TIMEDACTION.AutoSize = True
        TIMEDACTION.BackColor = System.Drawing.Color.Black
        TIMEDACTION.Cursor = System.Windows.Forms.Cursors.Arrow
        TIMEDACTION.FlatAppearance.BorderSize = 0
        TIMEDACTION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        TIMEDACTION.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TIMEDACTION.ForeColor = System.Drawing.Color.White
        TIMEDACTION.Location = New System.Drawing.Point(26, 124)
        TIMEDACTION.Name = "TIMEDACTION"
        TIMEDACTION.Size = New System.Drawing.Size(75, 15)
        TIMEDACTION.TabIndex = 2048
        TIMEDACTION.Text = "TIMED ACTION"
        TIMEDACTION.UseVisualStyleBackColor = False
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(16, 259)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(67, 11)
        Label19.TabIndex = 2055
        Label19.Text = "Web Preview Off:"
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.White
        Label22.Location = New System.Drawing.Point(16, 191)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(48, 11)
        Label22.TabIndex = 2053
        Label22.Text = "Mouse Pelnelia:"
        TabPage3.BackColor = System.Drawing.Color.Black
        TabPage3.Controls.Add(Me.Label3)
        TabPage3.Controls.Add(Me.VoiceActive)
        TabPage3.Controls.Add(Me.LinksView)
        TabPage3.Controls.Add(Me.FacelinksView)
        TabPage3.Controls.Add(Me.RestoreBrwsr)
        TabPage3.Controls.Add(Me.CreatePictureBox1)
        TabPage3.Controls.Add(Me.PictureBox1)
        TabPage3.Controls.Add(Me.ForceBrowsShtdwn)
        TabPage3.Controls.Add(Me.ToggleTime)
        TabPage3.Controls.Add(Me.PictureBox2)
        TabPage3.Controls.Add(Me.VoicePic)
        TabPage3.Controls.Add(Me.TimedView)
        TabPage3.Controls.Add(Me.ChngPelneliaPic)
        TabPage3.Controls.Add(Me.Label1)
        TabPage3.Controls.Add(Me.PictureTime)
        TabPage3.Controls.Add(Me.TimedWebInp)
        TabPage3.Controls.Add(Me.TimedPic)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(118, 328)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Configurations"
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(6, 251)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(107, 13)
        Label3.TabIndex = 2048
        Label3.Text = "Web Screen . Restore"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.ForeColor = System.Drawing.Color.White
        Label40.Location = New System.Drawing.Point(273, 233)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(52, 13)
        Label40.TabIndex = 2125
        Label40.Text = "Reset All:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.White
        Label37.Location = New System.Drawing.Point(26, 60)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(67, 13)
        Label37.TabIndex = 2079
        Label37.Text = "Main Picture"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.White
        Label47.Location = New System.Drawing.Point(206, 365)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(52, 13)
        Label47.TabIndex = 2082
        Label47.Text = "Max . Min"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.White
        Label46.Location = New System.Drawing.Point(177, 352)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(111, 13)
        Label46.TabIndex = 2081
        Label46.Text = "Preview Display Mode"
        '
        'rXeje
        '
        rXeje.AutoSize = True
        rXeje.ForeColor = System.Drawing.Color.White
        rXeje.Location = New System.Drawing.Point(324, 159)
        rXeje.Name = "rXeje"
        rXeje.Size = New System.Drawing.Size(17, 13)
        rXeje.TabIndex = 2134
        rXeje.Text = "X:"
        rXeje.Visible = False
        GroupBox1.Controls.Add(Me.TextBox3)
        GroupBox1.Controls.Add(Me.TextBox4)
        GroupBox1.Controls.Add(Me.TextBox2)
        GroupBox1.Controls.Add(Me.TextBox1)
        GroupBox1.Controls.Add(Me.StartRecording)
        GroupBox1.Controls.Add(Me.StopRecording)
        GroupBox1.Controls.Add(Me.RecordRegion)
        GroupBox1.Controls.Add(Me.Label42)
        GroupBox1.Controls.Add(Me.RecordSound)
        GroupBox1.Controls.Add(Me.RecordCursor)
        GroupBox1.ForeColor = System.Drawing.Color.White
        GroupBox1.Location = New System.Drawing.Point(229, 15)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(110, 125)
        GroupBox1.TabIndex = 2085
        GroupBox1.TabStop = False
        GroupBox1.Text = "Recording"
        Label42.AutoSize = True
        Label42.ForeColor = System.Drawing.Color.White
        Label42.Location = New System.Drawing.Point(22, 59)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(74, 13)
        Label42.TabIndex = 2127
        Label42.Text = "Select Region"
        rYeje.AutoSize = True
        rYeje.ForeColor = System.Drawing.Color.White
        rYeje.Location = New System.Drawing.Point(324, 146)
        rYeje.Name = "rYeje"
        rYeje.Size = New System.Drawing.Size(17, 13)
        rYeje.TabIndex = 2133
        rYeje.Text = "Y:"
        rYeje.Visible = False
        rHeigth.AutoSize = True
        rHeigth.ForeColor = System.Drawing.Color.White
        rHeigth.Location = New System.Drawing.Point(308, 159)
        rHeigth.Name = "rHeigth"
        rHeigth.Size = New System.Drawing.Size(18, 13)
        rHeigth.TabIndex = 2132
        rHeigth.Text = "H:"
        rHeigth.Visible = False
        rWidth.AutoSize = True
        rWidth.ForeColor = System.Drawing.Color.White
        rWidth.Location = New System.Drawing.Point(305, 146)
        rWidth.Name = "rWidth"
        rWidth.Size = New System.Drawing.Size(21, 13)
        rWidth.TabIndex = 2131
        rWidth.Text = "W:"
        rWidth.Visible = False
        AddVideosArt5.BackgroundImage = My.Resources.bgroundBlack
        AddVideosArt5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        AddVideosArt5.Cursor = System.Windows.Forms.Cursors.Hand
        AddVideosArt5.ErrorImage = My.Resources.bgroundBlack
        AddVideosArt5.Image = My.Resources.add
        AddVideosArt5.Location = New System.Drawing.Point(225, 288)
        AddVideosArt5.Name = "AddVideosArt5"
        AddVideosArt5.Size = New System.Drawing.Size(14, 14)
        AddVideosArt5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        AddVideosArt5.TabIndex = 2112
        AddVideosArt5.TabStop = False
        AddVideosArt5.Visible = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(550, 422)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(14, 11)
        Label30.TabIndex = 2038
        Label30.Text = "All"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Maroon
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Location = New System.Drawing.Point(459, 289)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(122, 15)
        Label7.TabIndex = 2028
        Label7.Text = " PICTURE FRAME ADD-INS"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.White
        Label18.Location = New System.Drawing.Point(469, 464)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(86, 15)
        Label18.TabIndex = 2026
        Label18.Text = "Random Options"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Maroon
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(459, 216)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(122, 15)
        Label4.TabIndex = 2025
        Label4.Text = "            FRAME EFFECTS          "
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Maroon
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(459, 110)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(122, 15)
        Label6.TabIndex = 1962
        Label6.Text = "    SWITCH SCREEN VIEWS "
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Maroon
        Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.White
        Label28.Location = New System.Drawing.Point(455, 400)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(126, 15)
        Label28.TabIndex = 2023
        Label28.Text = "  RESIZE FRAMES BORDERS "
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Silver
        Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label25.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = System.Drawing.Color.Maroon
        Label25.Location = New System.Drawing.Point(464, 555)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(41, 12)
        Label25.TabIndex = 2020
        Label25.Text = "Frm No.:   "
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(488, 520)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(43, 13)
        Label10.TabIndex = 1972
        Label10.Text = "Heights"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Location = New System.Drawing.Point(488, 507)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(41, 13)
        Label11.TabIndex = 1970
        Label11.Text = "Widths"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(489, 495)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(52, 13)
        Label9.TabIndex = 1968
        Label9.Text = "Locations"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.White
        Label8.Location = New System.Drawing.Point(489, 483)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(30, 13)
        Label8.TabIndex = 1966
        Label8.Text = "Sizes"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label17.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(469, 269)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(69, 13)
        Label17.TabIndex = 2005
        Label17.Text = "└ Effect Seconds:"
        '
        'Timer4
        '
        Timer4.Interval = 1000
        '
        'Timer5
        '
        Timer5.Interval = 5000
        '
        'Timer6
        '
        Timer6.Interval = 1000
        '
        'Timer7
        '
        Timer7.Interval = 5000
        '
        'Timer8
        '
        Timer8.Interval = 5000
        '
        'Timer9
        '
        Timer9.Interval = 30000
        '
        'Timer10
        '
        Timer10.Interval = 31000
        '
        'Timer11
        '
        Timer11.Interval = 32000
        '
        'Timer12
        '
        Timer12.Interval = 33000
        '
        'Timer33
        '
        Timer33.Interval = 1
        '
        'Timer25
        '
        Timer25.Interval = 1
        '
        'Timer34
        '
        Timer34.Interval = 1
        '
        'Timer35
        '
        Timer35.Interval = 1
        '
        'Timer36
        '
        Timer36.Interval = 1
        '
        'Timer26
        '
        Timer26.Interval = 1
        '
        'Timer27
        '
        Timer27.Interval = 1
        '
        'Timer28
        '
        Timer28.Interval = 1
        '
        'Timer341
        '
        Timer341.Interval = 1
        '
        'Timer342
        '
        Timer342.Interval = 1
        '
        'Timer343
        '
        Timer343.Interval = 1
        '
        'Timer344
        '
        Timer344.Interval = 1
        '
        'Timer353
        '
        Timer353.Interval = 1000
        '
        'Timer354
        '
        Timer354.Interval = 1000
        '
        'Timer355
        '
        Timer355.Interval = 1000
        '
        'Timer356
        '
        Timer356.Interval = 1000
        '
        'Timer352
        '
        Timer352.Interval = 1000
        '
        'Timer13
        '
        Timer13.Interval = 1000
        '
        'Timer14
        '
        Timer14.Interval = 1000
        '
        'OpenFileDialog2
        '
        OpenFileDialog2.Filter = "All Files |*.*| Bitmap |*.bmp| JPG|*.jpg| JPEG|*.jpeg| GIF|*.gif| PNG|*.png| TIFF" & _
            "|*.tiff| Tif|*.tif| DIB|*.dib"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.White
        Label59.Location = New System.Drawing.Point(37, 73)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(44, 13)
        Label59.TabIndex = 2087
        Label59.Text = "Borders"
        '
        'PelneliaSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(147, 400)
        Me.Controls.Add(Me.ResetAllVIdeos)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Label40)
        Me.Controls.Add(rXeje)
        Me.Controls.Add(Me.MaxWebPreviewSrn)
        Me.Controls.Add(Me.PictureSolo)
        Me.Controls.Add(Label46)
        Me.Controls.Add(rYeje)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(rHeigth)
        Me.Controls.Add(Me.VideoSolo)
        Me.Controls.Add(Me.ClearPlayLst5)
        Me.Controls.Add(rWidth)
        Me.Controls.Add(Label30)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(Me.ResizeIFramesAll)
        Me.Controls.Add(Me.CountTemp)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ExpandMainPic)
        Me.Controls.Add(Me.AddVideosArt5)
        Me.Controls.Add(Me.ContractMainPic)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.RandLocation)
        Me.Controls.Add(Me.RandSize)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.ViewVidScr5)
        Me.Controls.Add(Me.VidPlay5)
        Me.Controls.Add(Me.RepeatVid5)
        Me.Controls.Add(Me.VidStop5)
        Me.Controls.Add(Me.VidMax5)
        Me.Controls.Add(Me.RandWidhts)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.moreoptions2)
        Me.Controls.Add(Me.RandHeights)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.TrackBar5)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.PicBoxesRstSizes)
        Me.Controls.Add(Me.MinimzwWidg)
        Me.Controls.Add(Me.Reuse)
        Me.Controls.Add(Me.LoadRandCreate)
        Me.Controls.Add(Me.SelCue)
        Me.Controls.Add(Me.StopFrmResizing)
        Me.Controls.Add(Me.ResizeIFrameReduc)
        Me.Controls.Add(Me.drwlines)
        Me.Controls.Add(Me.ResizeIFrameInc)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.MusicCue)
        Me.Controls.Add(Me.PicOptionColor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GoHomeBrw)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.FadeOutEffect)
        Me.Controls.Add(Me.ScenTxtChng2)
        Me.Controls.Add(Me.LineEffects)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.VideoPicToggle)
        Me.Controls.Add(Me.PopOutVideoInt)
        Me.Controls.Add(Me.PopOutWebInt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PelneliaSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELNELIA CONTROL PANEL"
        Me.ToolTip1.SetToolTip(Me, "Configuration Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de Configuración.")
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.VoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngPelneliaPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPanelsOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPanelsOFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moreoptions2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelCue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoHomeBrw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngInnerFpic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadRandCreate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderStyleNone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStyle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxesRstSizes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngInnerFrmClrs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpandMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PinLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToTrnOffTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForceBrowsShtdwn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RestoreBrwsr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadAWidget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidPlay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidStop2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidPlay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidStop3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidPlay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidStop4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidPlay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VidStop5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVidScr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVidScr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVidScr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVidScr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVidScr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearPlayLst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearPlayLst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearPlayLst3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearPlayLst4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearPlayLst5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetAllVIdeos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartRecording, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopRecording, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtViewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCloser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextfnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chngPopTextBckgColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Offbtn, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        TabPage5.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        CType(AddVideosArt4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(Me.AddVideosArt, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        CType(Me.AddVideosArt2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        CType(Me.AddVideosArt3, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage6.ResumeLayout(False)
        TabPage6.PerformLayout()
        TabPage7.ResumeLayout(False)
        TabPage7.PerformLayout()
        TabPage9.ResumeLayout(False)
        TabPage9.PerformLayout()
        TabPage8.ResumeLayout(False)
        TabPage8.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        TabControl6.ResumeLayout(False)
        TabPage13.ResumeLayout(False)
        TabPage13.PerformLayout()
        TabPage14.ResumeLayout(False)
        TabPage14.PerformLayout()
        TabPage15.ResumeLayout(False)
        TabPage15.PerformLayout()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(AddVideosArt5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
