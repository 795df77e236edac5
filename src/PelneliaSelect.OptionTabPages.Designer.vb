Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

#Region "Designer Code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'ViewAllTxts
        '
        Me.ViewAllTxts.Location = New System.Drawing.Point(81, 71)
        Me.ViewAllTxts.Name = "ViewAllTxts"
        Me.ViewAllTxts.Size = New System.Drawing.Size(12, 11)
        Me.ViewAllTxts.TabIndex = 2102
        Me.ToolTip1.SetToolTip(Me.ViewAllTxts, "View All Texts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar todos los Textos.")
        Me.ViewAllTxts.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Offbtn
        '
        Me.Offbtn.BackColor = System.Drawing.Color.Transparent
        Me.Offbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Offbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Offbtn.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Offbtn.Image = My.Resources.Resources.minus
        Me.Offbtn.Location = New System.Drawing.Point(120, 376)
        Me.Offbtn.Name = "Offbtn"
        Me.Offbtn.Size = New System.Drawing.Size(13, 13)
        Me.Offbtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Offbtn.TabIndex = 22
        Me.Offbtn.TabStop = False
        '
        'TimedPic
        '
        Me.TimedPic.AutoSize = True
        Me.TimedPic.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TimedPic.FlatAppearance.BorderSize = 0
        Me.TimedPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TimedPic.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimedPic.ForeColor = System.Drawing.Color.White
        Me.TimedPic.Location = New System.Drawing.Point(45, 168)
        Me.TimedPic.Name = "TimedPic"
        Me.TimedPic.Size = New System.Drawing.Size(55, 14)
        Me.TimedPic.TabIndex = 26
        Me.TimedPic.Text = "TIMED PIC"
        Me.TimedPic.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 210)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "External Web Timing"
        '
        'CountTemp
        '
        Me.CountTemp.AutoSize = True
        Me.CountTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountTemp.ForeColor = System.Drawing.Color.White
        Me.CountTemp.Location = New System.Drawing.Point(477, 537)
        Me.CountTemp.Name = "CountTemp"
        Me.CountTemp.Size = New System.Drawing.Size(27, 9)
        Me.CountTemp.TabIndex = 30
        Me.CountTemp.Text = "Label2"
        Me.CountTemp.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.Controls.Add(Me.Offbtn)
        Me.GroupBox2.Controls.Add(Me.ToTrnOffTransp)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(3, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(141, 398)
        Me.GroupBox2.TabIndex = 1980
        Me.GroupBox2.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(7, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(126, 354)
        Me.TabControl1.TabIndex = 2045
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Frames)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.ChngInnerFrmClrs)
        Me.TabPage1.Controls.Add(Me.PicStyle2)
        Me.TabPage1.Controls.Add(Me.PicStyle3)
        Me.TabPage1.Controls.Add(Me.PicStyle1)
        Me.TabPage1.Controls.Add(Me.PicStyle4)
        Me.TabPage1.Controls.Add(Me.BorderStyleNone)
        Me.TabPage1.Controls.Add(Me.BorderStyle2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.BorderStyle1)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.chngInnerFpic4)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.CPanelsOFF)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.CPanelsOn)
        Me.TabPage1.Controls.Add(Me.AutomfrmColor)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(118, 328)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Frames"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(39, 233)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 13)
        Me.Label48.TabIndex = 2072
        Me.Label48.Text = "Picture"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(30, 278)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 13)
        Me.Label35.TabIndex = 2071
        Me.Label35.Text = "Art Frames"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(32, 65)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 2022
        Me.Label27.Text = "Line Mode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 2036
        Me.Label2.Text = "Border Lines"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(32, 193)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 2034
        Me.Label13.Text = "Auto Color"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(33, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 2034
        Me.Label29.Text = "Line Style"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(43, 157)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 13)
        Me.Label12.TabIndex = 2033
        Me.Label12.Text = "Color"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(37, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 2032
        Me.Label5.Text = "Borders"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(18, 190)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 19)
        Me.Label32.TabIndex = 2069
        Me.Label32.Text = "└"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.MaxiMode)
        Me.TabPage4.Controls.Add(Me.MainPicTransp)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.PicStart)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.ChangeMainPic)
        Me.TabPage4.Controls.Add(Me.PicPause)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(118, 328)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Pictures"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(22, 239)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(69, 13)
        Me.Label53.TabIndex = 2086
        Me.Label53.Text = " Main Picture"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(25, 226)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 2085
        Me.Label54.Text = "Start - Pause"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(22, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 2084
        Me.Label52.Text = "Frame Image"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(26, 172)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(67, 13)
        Me.Label51.TabIndex = 2083
        Me.Label51.Text = "Main Picture"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(24, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 2075
        Me.Label16.Text = "Transparency"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(23, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 13)
        Me.Label15.TabIndex = 2038
        Me.Label15.Text = "Main Picture"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(118, 328)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Pelnelia Players"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.VidMax4)
        Me.GroupBox5.Controls.Add(Me.VidStop4)
        Me.GroupBox5.Controls.Add(Me.VidPlay4)
        Me.GroupBox5.Controls.Add(Me.RepeatVid4)
        Me.GroupBox5.Controls.Add(Me.VideosQty4)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.ViewVidScr4)
        Me.GroupBox5.Controls.Add(Me.ClearPlayLst4)
        Me.GroupBox5.Controls.Add(Me.AddVideosArt4)
        Me.GroupBox5.Controls.Add(Me.TrackBar4)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(2, 247)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(114, 78)
        Me.GroupBox5.TabIndex = 2141
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Player 4"
        '
        'VideosQty4
        '
        Me.VideosQty4.AutoSize = True
        Me.VideosQty4.ForeColor = System.Drawing.Color.White
        Me.VideosQty4.Location = New System.Drawing.Point(64, 58)
        Me.VideosQty4.Name = "VideosQty4"
        Me.VideosQty4.Size = New System.Drawing.Size(13, 13)
        Me.VideosQty4.TabIndex = 2120
        Me.VideosQty4.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(5, 57)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 2119
        Me.Label36.Text = "Videos Qty:"
        '
        'AddVideosArt4
        '
        Me.AddVideosArt4.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddVideosArt4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVideosArt4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt4.Image = My.Resources.Resources.add
        Me.AddVideosArt4.Location = New System.Drawing.Point(77, 35)
        Me.AddVideosArt4.Name = "AddVideosArt4"
        Me.AddVideosArt4.Size = New System.Drawing.Size(13, 13)
        Me.AddVideosArt4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AddVideosArt4.TabIndex = 2111
        Me.AddVideosArt4.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.VidMax)
        Me.GroupBox3.Controls.Add(Me.VidStop)
        Me.GroupBox3.Controls.Add(Me.VidPlay)
        Me.GroupBox3.Controls.Add(Me.RepeatVid)
        Me.GroupBox3.Controls.Add(Me.ViewVidScr)
        Me.GroupBox3.Controls.Add(Me.AddVideosArt)
        Me.GroupBox3.Controls.Add(Me.ClearPlayLst)
        Me.GroupBox3.Controls.Add(Me.VideosQty)
        Me.GroupBox3.Controls.Add(Me.VidQty)
        Me.GroupBox3.Controls.Add(Me.TrackBar1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(2, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(114, 78)
        Me.GroupBox3.TabIndex = 2139
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Player 1"
        '
        'AddVideosArt
        '
        Me.AddVideosArt.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddVideosArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVideosArt.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt.Image = My.Resources.Resources.add
        Me.AddVideosArt.Location = New System.Drawing.Point(77, 36)
        Me.AddVideosArt.Name = "AddVideosArt"
        Me.AddVideosArt.Size = New System.Drawing.Size(13, 13)
        Me.AddVideosArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AddVideosArt.TabIndex = 2046
        Me.AddVideosArt.TabStop = False
        '
        'VideosQty
        '
        Me.VideosQty.AutoSize = True
        Me.VideosQty.ForeColor = System.Drawing.Color.White
        Me.VideosQty.Location = New System.Drawing.Point(64, 58)
        Me.VideosQty.Name = "VideosQty"
        Me.VideosQty.Size = New System.Drawing.Size(13, 13)
        Me.VideosQty.TabIndex = 2118
        Me.VideosQty.Text = "0"
        '
        'VidQty
        '
        Me.VidQty.AutoSize = True
        Me.VidQty.ForeColor = System.Drawing.Color.White
        Me.VidQty.Location = New System.Drawing.Point(5, 57)
        Me.VidQty.Name = "VidQty"
        Me.VidQty.Size = New System.Drawing.Size(60, 13)
        Me.VidQty.TabIndex = 2117
        Me.VidQty.Text = "Videos Qty:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.VidMax2)
        Me.GroupBox4.Controls.Add(Me.VidStop2)
        Me.GroupBox4.Controls.Add(Me.VidPlay2)
        Me.GroupBox4.Controls.Add(Me.VideosQty2)
        Me.GroupBox4.Controls.Add(Me.RepeatVid2)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.ViewVidScr2)
        Me.GroupBox4.Controls.Add(Me.AddVideosArt2)
        Me.GroupBox4.Controls.Add(Me.ClearPlayLst2)
        Me.GroupBox4.Controls.Add(Me.TrackBar2)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(2, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(114, 78)
        Me.GroupBox4.TabIndex = 2140
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Player 2"
        '
        'VideosQty2
        '
        Me.VideosQty2.AutoSize = True
        Me.VideosQty2.ForeColor = System.Drawing.Color.White
        Me.VideosQty2.Location = New System.Drawing.Point(64, 57)
        Me.VideosQty2.Name = "VideosQty2"
        Me.VideosQty2.Size = New System.Drawing.Size(13, 13)
        Me.VideosQty2.TabIndex = 2124
        Me.VideosQty2.Text = "0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(5, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 13)
        Me.Label43.TabIndex = 2123
        Me.Label43.Text = "Videos Qty:"
        '
        'AddVideosArt2
        '
        Me.AddVideosArt2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddVideosArt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVideosArt2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt2.Image = My.Resources.Resources.add
        Me.AddVideosArt2.Location = New System.Drawing.Point(77, 35)
        Me.AddVideosArt2.Name = "AddVideosArt2"
        Me.AddVideosArt2.Size = New System.Drawing.Size(13, 13)
        Me.AddVideosArt2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AddVideosArt2.TabIndex = 2109
        Me.AddVideosArt2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.VidMax3)
        Me.GroupBox6.Controls.Add(Me.VidStop3)
        Me.GroupBox6.Controls.Add(Me.VideosQty3)
        Me.GroupBox6.Controls.Add(Me.VidPlay3)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.RepeatVid3)
        Me.GroupBox6.Controls.Add(Me.ClearPlayLst3)
        Me.GroupBox6.Controls.Add(Me.AddVideosArt3)
        Me.GroupBox6.Controls.Add(Me.ViewVidScr3)
        Me.GroupBox6.Controls.Add(Me.TrackBar3)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(2, 166)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(114, 78)
        Me.GroupBox6.TabIndex = 2141
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Player 3"
        '
        'VideosQty3
        '
        Me.VideosQty3.AutoSize = True
        Me.VideosQty3.ForeColor = System.Drawing.Color.White
        Me.VideosQty3.Location = New System.Drawing.Point(64, 58)
        Me.VideosQty3.Name = "VideosQty3"
        Me.VideosQty3.Size = New System.Drawing.Size(13, 13)
        Me.VideosQty3.TabIndex = 2122
        Me.VideosQty3.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(5, 57)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 13)
        Me.Label41.TabIndex = 2121
        Me.Label41.Text = "Videos Qty:"
        '
        'AddVideosArt3
        '
        Me.AddVideosArt3.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddVideosArt3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVideosArt3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.AddVideosArt3.Image = My.Resources.Resources.add
        Me.AddVideosArt3.Location = New System.Drawing.Point(77, 35)
        Me.AddVideosArt3.Name = "AddVideosArt3"
        Me.AddVideosArt3.Size = New System.Drawing.Size(13, 13)
        Me.AddVideosArt3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AddVideosArt3.TabIndex = 2110
        Me.AddVideosArt3.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.VideoDeskMix)
        Me.TabPage6.Controls.Add(Me.Label44)
        Me.TabPage6.Controls.Add(Me.VideoTimng)
        Me.TabPage6.Controls.Add(Me.DeskMix)
        Me.TabPage6.Controls.Add(Me.AudioMix)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.VolumeSliderTime)
        Me.TabPage6.Controls.Add(Me.VidNone)
        Me.TabPage6.Controls.Add(Me.VideoWeb)
        Me.TabPage6.Controls.Add(Me.VideoMix)
        Me.TabPage6.Controls.Add(Me.MultipleVideoView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(118, 328)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Video - Audio Art"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(21, 189)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 13)
        Me.Label44.TabIndex = 2086
        Me.Label44.Text = "Video Timing"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(21, 253)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 13)
        Me.Label39.TabIndex = 2082
        Me.Label39.Text = "Audio Timing"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.PicframeActBorder)
        Me.TabPage7.Controls.Add(Me.ActivateWidgetsBords)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.WebArt)
        Me.TabPage7.Controls.Add(Me.WebArtDisactivation)
        Me.TabPage7.Controls.Add(Me.LoadAWidget)
        Me.TabPage7.Controls.Add(Me.PicsTopMode)
        Me.TabPage7.Controls.Add(Me.VideosFrameBorders)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(118, 328)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Pelnelia Art"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Kartika", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(29, 87)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 38)
        Me.Label49.TabIndex = 2088
        Me.Label49.Text = "Widgets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Options"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(25, 139)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 26)
        Me.Label34.TabIndex = 2077
        Me.Label34.Text = "Load " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Widgets"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.ActvFrameWidgets)
        Me.TabPage9.Controls.Add(Me.ActvDJWidget)
        Me.TabPage9.Controls.Add(Me.Label33)
        Me.TabPage9.Controls.Add(Me.HideWOrld)
        Me.TabPage9.Controls.Add(Me.CollageTrans)
        Me.TabPage9.Controls.Add(Me.PauseWebWidgets)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(118, 328)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Pelnelia Art II"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Kartika", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(30, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 38)
        Me.Label33.TabIndex = 2089
        Me.Label33.Text = "Widgets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Options"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.Label58)
        Me.TabPage8.Controls.Add(Me.ViewAllTxts)
        Me.TabPage8.Controls.Add(Me.Label57)
        Me.TabPage8.Controls.Add(Me.TxtWebLinks)
        Me.TabPage8.Controls.Add(Me.TxtTopMode)
        Me.TabPage8.Controls.Add(Me.TMovement)
        Me.TabPage8.Controls.Add(Me.TextsMoving)
        Me.TabPage8.Controls.Add(Me.Label55)
        Me.TabPage8.Controls.Add(Me.Label56)
        Me.TabPage8.Controls.Add(Me.Label50)
        Me.TabPage8.Controls.Add(Me.Label14)
        Me.TabPage8.Controls.Add(Me.Label45)
        Me.TabPage8.Controls.Add(Me.Label38)
        Me.TabPage8.Controls.Add(Me.AllSimultaneousFrmClr3)
        Me.TabPage8.Controls.Add(Me.TxtViewer)
        Me.TabPage8.Controls.Add(Me.ChngPoPoutTxt)
        Me.TabPage8.Controls.Add(Me.TxtOption)
        Me.TabPage8.Controls.Add(Me.TxtCloser)
        Me.TabPage8.Controls.Add(Me.chngPopTextColor)
        Me.TabPage8.Controls.Add(Me.chngPopTextfnt)
        Me.TabPage8.Controls.Add(Me.chngPopTextBckgColor)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(118, 328)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Pelnelia Text"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(26, 70)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(44, 13)
        Me.Label58.TabIndex = 2103
        Me.Label58.Text = "View All"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(26, 89)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 13)
        Me.Label57.TabIndex = 2101
        Me.Label57.Text = "Web Links"
        '
        'TMovement
        '
        Me.TMovement.AutoSize = True
        Me.TMovement.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMovement.ForeColor = System.Drawing.Color.White
        Me.TMovement.Location = New System.Drawing.Point(20, 217)
        Me.TMovement.Name = "TMovement"
        Me.TMovement.Size = New System.Drawing.Size(79, 13)
        Me.TMovement.TabIndex = 2098
        Me.TMovement.Text = "Text Movement"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(18, 281)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 13)
        Me.Label55.TabIndex = 2096
        Me.Label55.Text = "Text Description"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(50, 116)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 13)
        Me.Label56.TabIndex = 2095
        Me.Label56.Text = "Font"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(50, 152)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(47, 13)
        Me.Label50.TabIndex = 2093
        Me.Label50.Text = "BG Color"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(50, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 2092
        Me.Label14.Text = "Color"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(27, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 13)
        Me.Label45.TabIndex = 2091
        Me.Label45.Text = "Text Number"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(16, 178)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(93, 13)
        Me.Label38.TabIndex = 2090
        Me.Label38.Text = "Auto Color Change"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.PinLocation)
        Me.TabPage2.Controls.Add(Me.UserTime)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TimerVal)
        Me.TabPage2.Controls.Add(Me.RepeatOperation)
        Me.TabPage2.Controls.Add(Me.stopMfuctimer)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.srtMfuncTimer)
        Me.TabPage2.Controls.Add(Me.ComputerShutdown)
        Me.TabPage2.Controls.Add(Me.MfuncYlb)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.MfuncXLb)
        Me.TabPage2.Controls.Add(Me.PelneliaShutdwn)
        Me.TabPage2.Controls.Add(Me.Label509)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label511)
        Me.TabPage2.Controls.Add(Me.StopPlayer)
        Me.TabPage2.Controls.Add(Me.MousePelnelia)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TabControl6)
        Me.TabPage2.Controls.Add(Me.StartPlayer)
        Me.TabPage2.Controls.Add(Me.MouseX)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.MouseY)
        Me.TabPage2.Controls.Add(Me.PreviewTheWeb)
        Me.TabPage2.Controls.Add(Me.TIMEDACTION)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.PreviewTheWebOff)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(118, 328)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Mouse Action"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(23, 137)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 19)
        Me.Label31.TabIndex = 2067
        Me.Label31.Text = "└"
        '
        'stopMfuctimer
        '
        Me.stopMfuctimer.BackColor = System.Drawing.Color.Transparent
        Me.stopMfuctimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopMfuctimer.FlatAppearance.BorderSize = 0
        Me.stopMfuctimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stopMfuctimer.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.stopMfuctimer.Image = My.Resources.Resources.control_stop
        Me.stopMfuctimer.Location = New System.Drawing.Point(43, 97)
        Me.stopMfuctimer.Name = "stopMfuctimer"
        Me.stopMfuctimer.Size = New System.Drawing.Size(18, 17)
        Me.stopMfuctimer.TabIndex = 1662
        Me.stopMfuctimer.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(16, 291)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 11)
        Me.Label26.TabIndex = 2065
        Me.Label26.Text = "PC Shutdown:"
        '
        'srtMfuncTimer
        '
        Me.srtMfuncTimer.BackColor = System.Drawing.Color.Transparent
        Me.srtMfuncTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.srtMfuncTimer.FlatAppearance.BorderSize = 0
        Me.srtMfuncTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srtMfuncTimer.Image = My.Resources.Resources.control_play
        Me.srtMfuncTimer.Location = New System.Drawing.Point(61, 97)
        Me.srtMfuncTimer.Name = "srtMfuncTimer"
        Me.srtMfuncTimer.Size = New System.Drawing.Size(18, 17)
        Me.srtMfuncTimer.TabIndex = 1661
        Me.srtMfuncTimer.UseVisualStyleBackColor = False
        '
        'MfuncYlb
        '
        Me.MfuncYlb.AutoSize = True
        Me.MfuncYlb.BackColor = System.Drawing.Color.SaddleBrown
        Me.MfuncYlb.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MfuncYlb.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MfuncYlb.ForeColor = System.Drawing.Color.White
        Me.MfuncYlb.Location = New System.Drawing.Point(61, 26)
        Me.MfuncYlb.Name = "MfuncYlb"
        Me.MfuncYlb.Size = New System.Drawing.Size(41, 19)
        Me.MfuncYlb.TabIndex = 1657
        Me.MfuncYlb.Text = "- - - -"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(16, 275)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 11)
        Me.Label24.TabIndex = 2063
        Me.Label24.Text = "Shutdown Pelnelia:"
        '
        'MfuncXLb
        '
        Me.MfuncXLb.AutoSize = True
        Me.MfuncXLb.BackColor = System.Drawing.Color.SaddleBrown
        Me.MfuncXLb.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MfuncXLb.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MfuncXLb.ForeColor = System.Drawing.Color.White
        Me.MfuncXLb.Location = New System.Drawing.Point(16, 26)
        Me.MfuncXLb.Name = "MfuncXLb"
        Me.MfuncXLb.Size = New System.Drawing.Size(41, 19)
        Me.MfuncXLb.TabIndex = 1657
        Me.MfuncXLb.Text = "- - - -"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.BackColor = System.Drawing.Color.Transparent
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label509.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label509.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label509.Location = New System.Drawing.Point(16, 53)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(19, 17)
        Me.Label509.TabIndex = 1665
        Me.Label509.Text = "x:"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(16, 225)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 11)
        Me.Label23.TabIndex = 2061
        Me.Label23.Text = "Stop Pelnelia Player:"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.BackColor = System.Drawing.Color.Transparent
        Me.Label511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label511.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label511.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label511.Location = New System.Drawing.Point(16, 74)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(19, 17)
        Me.Label511.TabIndex = 1667
        Me.Label511.Text = "y:"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(16, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 11)
        Me.Label21.TabIndex = 2059
        Me.Label21.Text = "Start Pelnelia Player:"
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage13)
        Me.TabControl6.Controls.Add(Me.TabPage14)
        Me.TabControl6.Controls.Add(Me.TabPage15)
        Me.TabControl6.Location = New System.Drawing.Point(25, 198)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(0, 0)
        Me.TabControl6.TabIndex = 1535
        Me.TabControl6.Visible = False
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage13.Controls.Add(Me.GotoNextPage)
        Me.TabPage13.Controls.Add(Me.Label559)
        Me.TabPage13.Controls.Add(Me.MsFSingleGoEjec)
        Me.TabPage13.Controls.Add(Me.MFuntSingSearch2)
        Me.TabPage13.Controls.Add(Me.doMsearch2)
        Me.TabPage13.Controls.Add(Me.MFuntSingSearch)
        Me.TabPage13.Controls.Add(Me.mouseSingActnOpt1)
        Me.TabPage13.Controls.Add(Me.mouseSinglePosY)
        Me.TabPage13.Controls.Add(Me.mouseSinglePosX)
        Me.TabPage13.Controls.Add(Me.Label561)
        Me.TabPage13.Controls.Add(Me.Label562)
        Me.TabPage13.Controls.Add(Me.Label515)
        Me.TabPage13.Controls.Add(Me.Label522)
        Me.TabPage13.Controls.Add(Me.Label521)
        Me.TabPage13.Controls.Add(Me.Button63)
        Me.TabPage13.Controls.Add(Me.Label520)
        Me.TabPage13.Controls.Add(Me.MFuntSearch2)
        Me.TabPage13.Controls.Add(Me.mouseOutGo)
        Me.TabPage13.Controls.Add(Me.mouseGo)
        Me.TabPage13.Controls.Add(Me.Label519)
        Me.TabPage13.Controls.Add(Me.mousePosY)
        Me.TabPage13.Controls.Add(Me.Label518)
        Me.TabPage13.Controls.Add(Me.mousePosX)
        Me.TabPage13.Controls.Add(Me.mouseOutGo2)
        Me.TabPage13.Controls.Add(Me.Label508)
        Me.TabPage13.Controls.Add(Me.doMsearch)
        Me.TabPage13.Controls.Add(Me.Label510)
        Me.TabPage13.Controls.Add(Me.Label517)
        Me.TabPage13.Controls.Add(Me.Label516)
        Me.TabPage13.Controls.Add(Me.MFuntSearch)
        Me.TabPage13.Controls.Add(Me.mseSingleProChk)
        Me.TabPage13.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

#End Region

End Class
