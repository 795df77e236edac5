Partial Class Screener
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'SavedPicList15
        '
        SavedPicList15.FlatAppearance.BorderSize = 0
        SavedPicList15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SavedPicList15.Image = My.Resources.Resources.add
        SavedPicList15.Location = New System.Drawing.Point(692, 38)
        SavedPicList15.Name = "SavedPicList15"
        SavedPicList15.Size = New System.Drawing.Size(18, 18)
        SavedPicList15.TabIndex = 1649
        SavedPicList15.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(43, 38)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(38, 13)
        Label2.TabIndex = 1610
        Label2.Text = "Timing"
        '
        'Label3
        '
        Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(633, 16)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(25, 13)
        Label3.TabIndex = 97
        Label3.Text = "Add"
        '
        'Label4
        '
        Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(713, 16)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(45, 13)
        Label4.TabIndex = 1596
        Label4.Text = "Remove"
        '
        'Label5
        '
        Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(556, 29)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(0, 13)
        Label5.TabIndex = 98
        '
        'PicSelSubtr15
        '
        PicSelSubtr15.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSelSubtr15.FlatAppearance.BorderSize = 0
        PicSelSubtr15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSelSubtr15.Image = My.Resources.Resources.minus
        PicSelSubtr15.Location = New System.Drawing.Point(692, 12)
        PicSelSubtr15.Name = "PicSelSubtr15"
        PicSelSubtr15.Size = New System.Drawing.Size(18, 18)
        PicSelSubtr15.TabIndex = 1597
        PicSelSubtr15.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(121, 28)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(48, 13)
        Label6.TabIndex = 86
        Label6.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(633, 40)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(48, 13)
        Label7.TabIndex = 67
        Label7.Text = "Save List"
        '
        'Label8
        '
        Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(713, 42)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(49, 13)
        Label8.TabIndex = 1628
        Label8.Text = "Load List"
        '
        'PicturePreview15
        '
        PicturePreview15.Anchor = System.Windows.Forms.AnchorStyles.None
        PicturePreview15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PicturePreview15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PicturePreview15.Location = New System.Drawing.Point(776, 11)
        PicturePreview15.Name = "PicturePreview15"
        PicturePreview15.Size = New System.Drawing.Size(50, 48)
        PicturePreview15.TabIndex = 1603
        PicturePreview15.TabStop = False
        '
        'PictureListBox15
        '
        PictureListBox15.AllowDrop = True
        PictureListBox15.Anchor = System.Windows.Forms.AnchorStyles.None
        PictureListBox15.BackColor = System.Drawing.SystemColors.InactiveCaption
        PictureListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureListBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PictureListBox15.FormattingEnabled = True
        PictureListBox15.Location = New System.Drawing.Point(176, 15)
        PictureListBox15.Name = "PictureListBox15"
        PictureListBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PictureListBox15.Size = New System.Drawing.Size(330, 41)
        PictureListBox15.TabIndex = 19
        '
        'PicListFont15
        '
        PicListFont15.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListFont15.FlatAppearance.BorderSize = 0
        PicListFont15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicListFont15.Image = My.Resources.Resources.font
        PicListFont15.Location = New System.Drawing.Point(103, 26)
        PicListFont15.Name = "PicListFont15"
        PicListFont15.Size = New System.Drawing.Size(15, 15)
        PicListFont15.TabIndex = 83
        PicListFont15.UseVisualStyleBackColor = True
        '
        'PicChngeSel15
        '
        PicChngeSel15.AutoSize = True
        PicChngeSel15.Enabled = False
        PicChngeSel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicChngeSel15.Location = New System.Drawing.Point(8, 14)
        PicChngeSel15.Name = "PicChngeSel15"
        PicChngeSel15.Size = New System.Drawing.Size(52, 17)
        PicChngeSel15.TabIndex = 29
        PicChngeSel15.Text = "Select"
        PicChngeSel15.UseVisualStyleBackColor = True
        '
        'PicListTime15
        '
        PicListTime15.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicListTime15.Location = New System.Drawing.Point(8, 34)
        PicListTime15.MaxLength = 4
        PicListTime15.Name = "PicListTime15"
        PicListTime15.Size = New System.Drawing.Size(32, 20)
        PicListTime15.TabIndex = 95
        PicListTime15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PicSeladd15
        '
        PicSeladd15.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSeladd15.FlatAppearance.BorderSize = 0
        PicSeladd15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSeladd15.Image = My.Resources.Resources.add
        PicSeladd15.Location = New System.Drawing.Point(611, 12)
        PicSeladd15.Name = "PicSeladd15"
        PicSeladd15.Size = New System.Drawing.Size(18, 18)
        PicSeladd15.TabIndex = 53
        PicSeladd15.UseVisualStyleBackColor = True
        '
        'savePiclist15
        '
        savePiclist15.Anchor = System.Windows.Forms.AnchorStyles.None
        savePiclist15.FlatAppearance.BorderSize = 0
        savePiclist15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        savePiclist15.Image = My.Resources.Resources.page_save
        savePiclist15.Location = New System.Drawing.Point(614, 39)
        savePiclist15.Name = "savePiclist15"
        savePiclist15.Size = New System.Drawing.Size(15, 15)
        savePiclist15.TabIndex = 65
        savePiclist15.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty15
        '
        PiclistboxLbQty15.Anchor = System.Windows.Forms.AnchorStyles.None
        PiclistboxLbQty15.AutoSize = True
        PiclistboxLbQty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PiclistboxLbQty15.Location = New System.Drawing.Point(516, 29)
        PiclistboxLbQty15.Name = "PiclistboxLbQty15"
        PiclistboxLbQty15.Size = New System.Drawing.Size(13, 13)
        PiclistboxLbQty15.TabIndex = 108
        PiclistboxLbQty15.Text = "0"
        '
        'playergrpcontrls
        '
        playergrpcontrls.Controls.Add(SavedPicList16)
        playergrpcontrls.Controls.Add(PictureListBox16)
        playergrpcontrls.Controls.Add(PicturePreview16)
        playergrpcontrls.Controls.Add(PicChngeSel16)
        playergrpcontrls.Controls.Add(PicListTime16)
        playergrpcontrls.Controls.Add(PicSeladd16)
        playergrpcontrls.Controls.Add(PicSelSubtr16)
        playergrpcontrls.Controls.Add(PiclistboxLbQty16)
        playergrpcontrls.Controls.Add(Label15)
        playergrpcontrls.Controls.Add(PicListFont16)
        playergrpcontrls.Controls.Add(savePiclist16)
        playergrpcontrls.Controls.Add(Label46)
        playergrpcontrls.Controls.Add(Label29)
        playergrpcontrls.Controls.Add(Label47)
        playergrpcontrls.Controls.Add(Label42)
        playergrpcontrls.Controls.Add(Label40)
        playergrpcontrls.Controls.Add(Label767)
        playergrpcontrls.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        playergrpcontrls.ForeColor = System.Drawing.Color.White
        playergrpcontrls.Location = New System.Drawing.Point(3, 491)
        playergrpcontrls.Name = "playergrpcontrls"
        playergrpcontrls.Size = New System.Drawing.Size(832, 64)
        playergrpcontrls.TabIndex = 1650
        playergrpcontrls.TabStop = False
        '
        'SavedPicList16
        '
        SavedPicList16.Anchor = System.Windows.Forms.AnchorStyles.None
        SavedPicList16.FlatAppearance.BorderSize = 0
        SavedPicList16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SavedPicList16.Image = My.Resources.Resources.add
        SavedPicList16.Location = New System.Drawing.Point(692, 38)
        SavedPicList16.Name = "SavedPicList16"
        SavedPicList16.Size = New System.Drawing.Size(18, 18)
        SavedPicList16.TabIndex = 1649
        SavedPicList16.UseVisualStyleBackColor = True
        '
        'PictureListBox16
        '
        PictureListBox16.AllowDrop = True
        PictureListBox16.Anchor = System.Windows.Forms.AnchorStyles.None
        PictureListBox16.BackColor = System.Drawing.SystemColors.InactiveCaption
        PictureListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureListBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PictureListBox16.FormattingEnabled = True
        PictureListBox16.Location = New System.Drawing.Point(176, 15)
        PictureListBox16.Name = "PictureListBox16"
        PictureListBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PictureListBox16.Size = New System.Drawing.Size(330, 41)
        PictureListBox16.TabIndex = 22
        '
        'PicturePreview16
        '
        PicturePreview16.Anchor = System.Windows.Forms.AnchorStyles.None
        PicturePreview16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PicturePreview16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PicturePreview16.Location = New System.Drawing.Point(776, 11)
        PicturePreview16.Name = "PicturePreview16"
        PicturePreview16.Size = New System.Drawing.Size(50, 48)
        PicturePreview16.TabIndex = 1604
        PicturePreview16.TabStop = False
        '
        'PicChngeSel16
        '
        PicChngeSel16.AutoSize = True
        PicChngeSel16.Enabled = False
        PicChngeSel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicChngeSel16.Location = New System.Drawing.Point(8, 14)
        PicChngeSel16.Name = "PicChngeSel16"
        PicChngeSel16.Size = New System.Drawing.Size(52, 17)
        PicChngeSel16.TabIndex = 30
        PicChngeSel16.Text = "Select"
        PicChngeSel16.UseVisualStyleBackColor = True
        '
        'PicListTime16
        '
        PicListTime16.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicListTime16.Location = New System.Drawing.Point(8, 34)
        PicListTime16.MaxLength = 4
        PicListTime16.Name = "PicListTime16"
        PicListTime16.Size = New System.Drawing.Size(32, 20)
        PicListTime16.TabIndex = 96
        PicListTime16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PicSeladd16
        '
        PicSeladd16.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSeladd16.FlatAppearance.BorderSize = 0
        PicSeladd16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSeladd16.Image = My.Resources.Resources.add
        PicSeladd16.Location = New System.Drawing.Point(611, 12)
        PicSeladd16.Name = "PicSeladd16"
        PicSeladd16.Size = New System.Drawing.Size(18, 18)
        PicSeladd16.TabIndex = 54
        PicSeladd16.UseVisualStyleBackColor = True
        '
        'PicSelSubtr16
        '
        PicSelSubtr16.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSelSubtr16.FlatAppearance.BorderSize = 0
        PicSelSubtr16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSelSubtr16.Image = My.Resources.Resources.minus
        PicSelSubtr16.Location = New System.Drawing.Point(692, 12)
        PicSelSubtr16.Name = "PicSelSubtr16"
        PicSelSubtr16.Size = New System.Drawing.Size(18, 18)
        PicSelSubtr16.TabIndex = 1597
        PicSelSubtr16.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty16
        '
        PiclistboxLbQty16.Anchor = System.Windows.Forms.AnchorStyles.None
        PiclistboxLbQty16.AutoSize = True
        PiclistboxLbQty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PiclistboxLbQty16.Location = New System.Drawing.Point(516, 29)
        PiclistboxLbQty16.Name = "PiclistboxLbQty16"
        PiclistboxLbQty16.Size = New System.Drawing.Size(13, 13)
        PiclistboxLbQty16.TabIndex = 109
        PiclistboxLbQty16.Text = "0"
        '
        'Label15
        '
        Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(43, 38)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(38, 13)
        Label15.TabIndex = 1610
        Label15.Text = "Timing"
        '
        'PicListFont16
        '
        PicListFont16.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListFont16.FlatAppearance.BorderSize = 0
        PicListFont16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicListFont16.Image = My.Resources.Resources.font
        PicListFont16.Location = New System.Drawing.Point(103, 26)
        PicListFont16.Name = "PicListFont16"
        PicListFont16.Size = New System.Drawing.Size(15, 15)
        PicListFont16.TabIndex = 84
        PicListFont16.UseVisualStyleBackColor = True
        '
        'savePiclist16
        '
        savePiclist16.Anchor = System.Windows.Forms.AnchorStyles.None
        savePiclist16.FlatAppearance.BorderSize = 0
        savePiclist16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        savePiclist16.Image = My.Resources.Resources.page_save
        savePiclist16.Location = New System.Drawing.Point(614, 39)
        savePiclist16.Name = "savePiclist16"
        savePiclist16.Size = New System.Drawing.Size(15, 15)
        savePiclist16.TabIndex = 66
        savePiclist16.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(633, 16)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(25, 13)
        Label46.TabIndex = 97
        Label46.Text = "Add"
        '
        'Label29
        '
        Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(713, 16)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(45, 13)
        Label29.TabIndex = 1596
        Label29.Text = "Remove"
        '
        'Label47
        '
        Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(556, 29)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(0, 13)
        Label47.TabIndex = 98
        '
        'Label42
        '
        Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(121, 28)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(48, 13)
        Label42.TabIndex = 86
        Label42.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label40
        '
        Label40.Anchor = System.Windows.Forms.AnchorStyles.None
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(633, 40)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(48, 13)
        Label40.TabIndex = 67
        Label40.Text = "Save List"
        '
        'Label767
        '
        Label767.Anchor = System.Windows.Forms.AnchorStyles.None
        Label767.AutoSize = True
        Label767.Location = New System.Drawing.Point(713, 42)
        Label767.Name = "Label767"
        Label767.Size = New System.Drawing.Size(49, 13)
        Label767.TabIndex = 1628
        Label767.Text = "Load List"
        '
        'TabControl11
        '
        TabControl11.Controls.Add(TabPage43)
        TabControl11.Location = New System.Drawing.Point(3, 563)
        TabControl11.Name = "TabControl11"
        TabControl11.SelectedIndex = 0
        TabControl11.Size = New System.Drawing.Size(832, 59)
        TabControl11.TabIndex = 1649
        '
        'TabPage43
        '
        TabPage43.BackColor = System.Drawing.Color.Black
        TabPage43.Controls.Add(CollagWithTimChk)
        TabPage43.Controls.Add(ActvCollageChk)
        TabPage43.Controls.Add(ExtpClose)
        TabPage43.Controls.Add(RandomPicMvmnts2)
        TabPage43.Controls.Add(Label891)
        TabPage43.Controls.Add(EraseAllPicBxs2)
        TabPage43.Controls.Add(PicListRepeat2)
        TabPage43.Controls.Add(ActivarSelectores)
        TabPage43.Location = New System.Drawing.Point(4, 22)
        TabPage43.Name = "TabPage43"
        TabPage43.Padding = New System.Windows.Forms.Padding(3)
        TabPage43.Size = New System.Drawing.Size(824, 33)
        TabPage43.TabIndex = 0
        TabPage43.Text = "External Pictures Options I - Opciones en Fotos Externas I"
        '
        'CollagWithTimChk
        '
        CollagWithTimChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        CollagWithTimChk.AutoSize = True
        CollagWithTimChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CollagWithTimChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CollagWithTimChk.ForeColor = System.Drawing.Color.PeachPuff
        CollagWithTimChk.Location = New System.Drawing.Point(244, 7)
        CollagWithTimChk.Name = "CollagWithTimChk"
        CollagWithTimChk.Size = New System.Drawing.Size(148, 17)
        CollagWithTimChk.TabIndex = 1651
        CollagWithTimChk.Text = "Automatic Frame Resizing I"
        CollagWithTimChk.UseVisualStyleBackColor = True
        '
        'ActvCollageChk
        '
        ActvCollageChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        ActvCollageChk.AutoSize = True
        ActvCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ActvCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ActvCollageChk.ForeColor = System.Drawing.Color.PeachPuff
        ActvCollageChk.Location = New System.Drawing.Point(138, 7)
        ActvCollageChk.Name = "ActvCollageChk"
        ActvCollageChk.Size = New System.Drawing.Size(83, 17)
        ActvCollageChk.TabIndex = 1650
        ActvCollageChk.Text = "Activate Set I"
        ActvCollageChk.UseVisualStyleBackColor = True
        '
        'ExtpClose
        '
        ExtpClose.BackColor = System.Drawing.Color.Transparent
        ExtpClose.Cursor = System.Windows.Forms.Cursors.Hand
        ExtpClose.Image = My.Resources.Resources.power_off
        ExtpClose.Location = New System.Drawing.Point(793, 8)
        ExtpClose.Name = "ExtpClose"
        ExtpClose.Size = New System.Drawing.Size(16, 16)
        ExtpClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        ExtpClose.TabIndex = 1649
        ExtpClose.TabStop = False
        '
        'RandomPicMvmnts2
        '
        RandomPicMvmnts2.AutoSize = True
        RandomPicMvmnts2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RandomPicMvmnts2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RandomPicMvmnts2.ForeColor = System.Drawing.Color.White
        RandomPicMvmnts2.Location = New System.Drawing.Point(404, 7)
        RandomPicMvmnts2.Name = "RandomPicMvmnts2"
        RandomPicMvmnts2.Size = New System.Drawing.Size(93, 17)
        RandomPicMvmnts2.TabIndex = 1609
        RandomPicMvmnts2.Text = "Random Select"
        RandomPicMvmnts2.UseVisualStyleBackColor = True
        '
        'Label891
        '
        Label891.Anchor = System.Windows.Forms.AnchorStyles.None
        Label891.AutoSize = True
        Label891.BackColor = System.Drawing.Color.Transparent
        Label891.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label891.ForeColor = System.Drawing.Color.White
        Label891.Location = New System.Drawing.Point(661, 9)
        Label891.Name = "Label891"
        Label891.Size = New System.Drawing.Size(109, 13)
        Label891.TabIndex = 1646
        Label891.Text = "Remove All Selections"
        '
        'EraseAllPicBxs2
        '
        EraseAllPicBxs2.Anchor = System.Windows.Forms.AnchorStyles.None
        EraseAllPicBxs2.Cursor = System.Windows.Forms.Cursors.Hand
        EraseAllPicBxs2.FlatAppearance.BorderSize = 0
        EraseAllPicBxs2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        EraseAllPicBxs2.Image = My.Resources.Resources.hand_point
        EraseAllPicBxs2.Location = New System.Drawing.Point(641, 4)
        EraseAllPicBxs2.Name = "EraseAllPicBxs2"
        EraseAllPicBxs2.Size = New System.Drawing.Size(18, 18)
        EraseAllPicBxs2.TabIndex = 1645
        EraseAllPicBxs2.UseVisualStyleBackColor = True
        '
        'PicListRepeat2
        '
        PicListRepeat2.AutoSize = True
        PicListRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicListRepeat2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicListRepeat2.ForeColor = System.Drawing.Color.White
        PicListRepeat2.Location = New System.Drawing.Point(512, 7)
        PicListRepeat2.Name = "PicListRepeat2"
        PicListRepeat2.Size = New System.Drawing.Size(112, 17)
        PicListRepeat2.TabIndex = 1608
        PicListRepeat2.Text = "Repeat All Pictures"
        PicListRepeat2.UseVisualStyleBackColor = True
        '
        'ActivarSelectores
        '
        ActivarSelectores.Anchor = System.Windows.Forms.AnchorStyles.Left
        ActivarSelectores.AutoSize = True
        ActivarSelectores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ActivarSelectores.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ActivarSelectores.ForeColor = System.Drawing.Color.PeachPuff
        ActivarSelectores.Location = New System.Drawing.Point(6, 7)
        ActivarSelectores.Name = "ActivarSelectores"
        ActivarSelectores.Size = New System.Drawing.Size(112, 17)
        ActivarSelectores.TabIndex = 1607
        ActivarSelectores.Text = "Activate Selectors I"
        ActivarSelectores.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        TabPage26.BackColor = System.Drawing.Color.Black
        TabPage26.Controls.Add(GroupBox15)
        TabPage26.Controls.Add(GroupBox14)
        TabPage26.Controls.Add(GroupBox13)
        TabPage26.Controls.Add(GroupBox12)
        TabPage26.Controls.Add(GroupBox11)
        TabPage26.Controls.Add(GroupBox10)
        TabPage26.Controls.Add(GroupBox9)
        TabPage26.Controls.Add(GroupBox8)
        TabPage26.Controls.Add(TabControl10)
        TabPage26.ForeColor = System.Drawing.Color.White
        TabPage26.Location = New System.Drawing.Point(4, 22)
        TabPage26.Name = "TabPage26"
        TabPage26.Padding = New System.Windows.Forms.Padding(3)
        TabPage26.Size = New System.Drawing.Size(0, 0)
        TabPage26.TabIndex = 0
        TabPage26.Text = "Main Screen Picture List II - Listado de Fotos de la Pantalla Principal II"
        '
        'GroupBox15
        '
        GroupBox15.Controls.Add(PicListFont1)
        GroupBox15.Controls.Add(PicturePreview1)
        GroupBox15.Controls.Add(SavedPicList1)
        GroupBox15.Controls.Add(PicSelSubtr1)
        GroupBox15.Controls.Add(PicChngeSel1)
        GroupBox15.Controls.Add(PicListTime1)
        GroupBox15.Controls.Add(Label105)
        GroupBox15.Controls.Add(Label106)
        GroupBox15.Controls.Add(Label107)
        GroupBox15.Controls.Add(Label108)
        GroupBox15.Controls.Add(savePiclist1)
        GroupBox15.Controls.Add(PicSeladd1)
        GroupBox15.Controls.Add(Label109)
        GroupBox15.Controls.Add(Label110)
        GroupBox15.Controls.Add(Label111)
        GroupBox15.Controls.Add(PiclistboxLbQty1)
        GroupBox15.Controls.Add(PictureListBox1)
        GroupBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox15.ForeColor = System.Drawing.Color.White
        GroupBox15.Location = New System.Drawing.Point(3, 1)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New System.Drawing.Size(832, 64)
        GroupBox15.TabIndex = 1658
        GroupBox15.TabStop = False
        '
        'PicListFont1
        '
        PicListFont1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListFont1.FlatAppearance.BorderSize = 0
        PicListFont1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicListFont1.Image = My.Resources.Resources.font
        PicListFont1.Location = New System.Drawing.Point(103, 26)
        PicListFont1.Name = "PicListFont1"
        PicListFont1.Size = New System.Drawing.Size(15, 15)
        PicListFont1.TabIndex = 77
        PicListFont1.UseVisualStyleBackColor = True
        '
        'PicturePreview1
        '
        PicturePreview1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicturePreview1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PicturePreview1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PicturePreview1.Location = New System.Drawing.Point(776, 11)
        PicturePreview1.Name = "PicturePreview1"
        PicturePreview1.Size = New System.Drawing.Size(50, 48)
        PicturePreview1.TabIndex = 1
        PicturePreview1.TabStop = False
        '
        'SavedPicList1
        '
        SavedPicList1.Anchor = System.Windows.Forms.AnchorStyles.None
        SavedPicList1.FlatAppearance.BorderSize = 0
        SavedPicList1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SavedPicList1.Image = My.Resources.Resources.add
        SavedPicList1.Location = New System.Drawing.Point(692, 38)
        SavedPicList1.Name = "SavedPicList1"
        SavedPicList1.Size = New System.Drawing.Size(18, 17)
        SavedPicList1.TabIndex = 1646
        SavedPicList1.UseVisualStyleBackColor = True
        '
        'PicSelSubtr1
        '
        PicSelSubtr1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSelSubtr1.FlatAppearance.BorderSize = 0
        PicSelSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSelSubtr1.Image = My.Resources.Resources.minus
        PicSelSubtr1.Location = New System.Drawing.Point(692, 12)
        PicSelSubtr1.Name = "PicSelSubtr1"
        PicSelSubtr1.Size = New System.Drawing.Size(18, 17)
        PicSelSubtr1.TabIndex = 1596
        PicSelSubtr1.UseVisualStyleBackColor = True
        '
        'PicChngeSel1
        '
        PicChngeSel1.AutoSize = True
        PicChngeSel1.Enabled = False
        PicChngeSel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicChngeSel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicChngeSel1.Location = New System.Drawing.Point(8, 14)
        PicChngeSel1.Name = "PicChngeSel1"
        PicChngeSel1.Size = New System.Drawing.Size(52, 17)
        PicChngeSel1.TabIndex = 23
        PicChngeSel1.Text = "Select"
        PicChngeSel1.UseVisualStyleBackColor = True
        '
        'PicListTime1
        '
        PicListTime1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListTime1.Location = New System.Drawing.Point(8, 34)
        PicListTime1.MaxLength = 4
        PicListTime1.Name = "PicListTime1"
        PicListTime1.RightToLeft = System.Windows.Forms.RightToLeft.No
        PicListTime1.Size = New System.Drawing.Size(32, 21)
        PicListTime1.TabIndex = 89
        PicListTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Label105.Anchor = System.Windows.Forms.AnchorStyles.None
        Label105.AutoSize = True
        Label105.ForeColor = System.Drawing.Color.White
        Label105.Location = New System.Drawing.Point(43, 38)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(38, 13)
        Label105.TabIndex = 1610
        Label105.Text = "Timing"
        '
        'Label106
        '
        Label106.Anchor = System.Windows.Forms.AnchorStyles.None
        Label106.AutoSize = True
        Label106.Location = New System.Drawing.Point(633, 16)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(25, 13)
        Label106.TabIndex = 97
        Label106.Text = "Add"
        '
        'Label107
        '
        Label107.Anchor = System.Windows.Forms.AnchorStyles.None
        Label107.AutoSize = True
        Label107.Location = New System.Drawing.Point(713, 16)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(45, 13)
        Label107.TabIndex = 1596
        Label107.Text = "Remove"
        '
        'Label108
        '
        Label108.Anchor = System.Windows.Forms.AnchorStyles.None
        Label108.AutoSize = True
        Label108.Location = New System.Drawing.Point(556, 29)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(0, 13)
        Label108.TabIndex = 98
        '
        'savePiclist1
        '
        savePiclist1.Anchor = System.Windows.Forms.AnchorStyles.None
        savePiclist1.FlatAppearance.BorderSize = 0
        savePiclist1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        savePiclist1.Image = My.Resources.Resources.page_save
        savePiclist1.Location = New System.Drawing.Point(614, 39)
        savePiclist1.Name = "savePiclist1"
        savePiclist1.Size = New System.Drawing.Size(15, 15)
        savePiclist1.TabIndex = 58
        savePiclist1.UseVisualStyleBackColor = True
        '
        'PicSeladd1
        '
        PicSeladd1.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSeladd1.FlatAppearance.BorderSize = 0
        PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSeladd1.Image = My.Resources.Resources.add
        PicSeladd1.Location = New System.Drawing.Point(611, 12)
        PicSeladd1.Name = "PicSeladd1"
        PicSeladd1.Size = New System.Drawing.Size(18, 17)
        PicSeladd1.TabIndex = 47
        PicSeladd1.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Label109.Anchor = System.Windows.Forms.AnchorStyles.None
        Label109.AutoSize = True
        Label109.Location = New System.Drawing.Point(121, 28)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(48, 13)
        Label109.TabIndex = 86
        Label109.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label110
        '
        Label110.Anchor = System.Windows.Forms.AnchorStyles.None
        Label110.AutoSize = True
        Label110.Location = New System.Drawing.Point(633, 40)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(48, 13)
        Label110.TabIndex = 67
        Label110.Text = "Save List"
        '
        'Label111
        '
        Label111.Anchor = System.Windows.Forms.AnchorStyles.None
        Label111.AutoSize = True
        Label111.Location = New System.Drawing.Point(713, 42)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(49, 13)
        Label111.TabIndex = 1628
        Label111.Text = "Load List"
        '
        'PiclistboxLbQty1
        '
        PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        PiclistboxLbQty1.AutoSize = True
        PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PiclistboxLbQty1.Location = New System.Drawing.Point(516, 29)
        PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        PiclistboxLbQty1.Size = New System.Drawing.Size(13, 13)
        PiclistboxLbQty1.TabIndex = 102
        PiclistboxLbQty1.Text = "0"
        '
        'PictureListBox1
        '
        PictureListBox1.AllowDrop = True
        PictureListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        PictureListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        PictureListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PictureListBox1.FormattingEnabled = True
        PictureListBox1.Location = New System.Drawing.Point(176, 15)
        PictureListBox1.Name = "PictureListBox1"
        PictureListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PictureListBox1.Size = New System.Drawing.Size(330, 41)
        PictureListBox1.TabIndex = 1627
        '
        'GroupBox14
        '
        GroupBox14.Controls.Add(PicturePreview2)
        GroupBox14.Controls.Add(SavedPicList2)
        GroupBox14.Controls.Add(Label98)
        GroupBox14.Controls.Add(PicSelSubtr2)
        GroupBox14.Controls.Add(Label99)
        GroupBox14.Controls.Add(Label100)
        GroupBox14.Controls.Add(PicChngeSel2)
        GroupBox14.Controls.Add(Label101)
        GroupBox14.Controls.Add(Label102)
        GroupBox14.Controls.Add(PictureListBox2)
        GroupBox14.Controls.Add(PicListTime2)
        GroupBox14.Controls.Add(Label103)
        GroupBox14.Controls.Add(PicListFont2)
        GroupBox14.Controls.Add(PicSeladd2)
        GroupBox14.Controls.Add(savePiclist2)
        GroupBox14.Controls.Add(Label104)
        GroupBox14.Controls.Add(PiclistboxLbQty2)
        GroupBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox14.ForeColor = System.Drawing.Color.White
        GroupBox14.Location = New System.Drawing.Point(4, 71)
        GroupBox14.Name = "GroupBox14"
        GroupBox14.Size = New System.Drawing.Size(832, 64)
        GroupBox14.TabIndex = 1657
        GroupBox14.TabStop = False
        '
        'PicturePreview2
        '
        PicturePreview2.Anchor = System.Windows.Forms.AnchorStyles.None
        PicturePreview2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PicturePreview2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PicturePreview2.Location = New System.Drawing.Point(776, 11)
        PicturePreview2.Name = "PicturePreview2"
        PicturePreview2.Size = New System.Drawing.Size(50, 48)
        PicturePreview2.TabIndex = 1584
        PicturePreview2.TabStop = False
        '
        'SavedPicList2
        '
        SavedPicList2.Anchor = System.Windows.Forms.AnchorStyles.None
        SavedPicList2.FlatAppearance.BorderSize = 0
        SavedPicList2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SavedPicList2.Image = My.Resources.Resources.add
        SavedPicList2.Location = New System.Drawing.Point(692, 38)
        SavedPicList2.Name = "SavedPicList2"
        SavedPicList2.Size = New System.Drawing.Size(18, 18)
        SavedPicList2.TabIndex = 1646
        SavedPicList2.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Label98.Anchor = System.Windows.Forms.AnchorStyles.None
        Label98.AutoSize = True
        Label98.ForeColor = System.Drawing.Color.White
        Label98.Location = New System.Drawing.Point(43, 38)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(38, 13)
        Label98.TabIndex = 1610
        Label98.Text = "Timing"
        '
        'PicSelSubtr2
        '
        PicSelSubtr2.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSelSubtr2.FlatAppearance.BorderSize = 0
        PicSelSubtr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSelSubtr2.Image = My.Resources.Resources.minus
        PicSelSubtr2.Location = New System.Drawing.Point(692, 12)
        PicSelSubtr2.Name = "PicSelSubtr2"
        PicSelSubtr2.Size = New System.Drawing.Size(18, 18)
        PicSelSubtr2.TabIndex = 1597
        PicSelSubtr2.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Label99.AutoSize = True
        Label99.Location = New System.Drawing.Point(633, 16)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(25, 13)
        Label99.TabIndex = 97
        Label99.Text = "Add"
        '
        'Label100
        '
        Label100.Anchor = System.Windows.Forms.AnchorStyles.None
        Label100.AutoSize = True
        Label100.Location = New System.Drawing.Point(713, 16)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(45, 13)
        Label100.TabIndex = 1596
        Label100.Text = "Remove"
        '
        'PicChngeSel2
        '
        PicChngeSel2.AutoSize = True
        PicChngeSel2.Enabled = False
        PicChngeSel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicChngeSel2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicChngeSel2.Location = New System.Drawing.Point(8, 14)
        PicChngeSel2.Name = "PicChngeSel2"
        PicChngeSel2.Size = New System.Drawing.Size(52, 17)
        PicChngeSel2.TabIndex = 24
        PicChngeSel2.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        PicChngeSel2.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Label101.Anchor = System.Windows.Forms.AnchorStyles.None
        Label101.AutoSize = True
        Label101.Location = New System.Drawing.Point(556, 29)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(0, 13)
        Label101.TabIndex = 98
        '
        'Label102
        '
        Label102.Anchor = System.Windows.Forms.AnchorStyles.None
        Label102.AutoSize = True
        Label102.Location = New System.Drawing.Point(121, 28)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(48, 13)
        Label102.TabIndex = 86
        Label102.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureListBox2
        '
        PictureListBox2.AllowDrop = True
        PictureListBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        PictureListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        PictureListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PictureListBox2.FormattingEnabled = True
        PictureListBox2.Location = New System.Drawing.Point(176, 15)
        PictureListBox2.Name = "PictureListBox2"
        PictureListBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PictureListBox2.Size = New System.Drawing.Size(330, 41)
        PictureListBox2.TabIndex = 5
        '
        'PicListTime2
        '
        PicListTime2.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListTime2.Location = New System.Drawing.Point(8, 34)
        PicListTime2.MaxLength = 4
        PicListTime2.Name = "PicListTime2"
        PicListTime2.Size = New System.Drawing.Size(32, 21)
        PicListTime2.TabIndex = 90
        PicListTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label103
        '
        Label103.Anchor = System.Windows.Forms.AnchorStyles.None
        Label103.AutoSize = True
        Label103.Location = New System.Drawing.Point(633, 40)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(48, 13)
        Label103.TabIndex = 67
        Label103.Text = "Save List"
        '
        'PicListFont2
        '
        PicListFont2.Anchor = System.Windows.Forms.AnchorStyles.None
        PicListFont2.FlatAppearance.BorderSize = 0
        PicListFont2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicListFont2.Image = My.Resources.Resources.font
        PicListFont2.Location = New System.Drawing.Point(103, 26)
        PicListFont2.Name = "PicListFont2"
        PicListFont2.Size = New System.Drawing.Size(15, 15)
        PicListFont2.TabIndex = 78
        PicListFont2.UseVisualStyleBackColor = True
        '
        'PicSeladd2
        '
        PicSeladd2.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSeladd2.FlatAppearance.BorderSize = 0
        PicSeladd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSeladd2.Image = My.Resources.Resources.add
        PicSeladd2.Location = New System.Drawing.Point(611, 12)
        PicSeladd2.Name = "PicSeladd2"
        PicSeladd2.Size = New System.Drawing.Size(18, 18)
        PicSeladd2.TabIndex = 48
        PicSeladd2.UseVisualStyleBackColor = True
        '
        'savePiclist2
        '
        savePiclist2.Anchor = System.Windows.Forms.AnchorStyles.None
        savePiclist2.FlatAppearance.BorderSize = 0
        savePiclist2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        savePiclist2.Image = My.Resources.Resources.page_save
        savePiclist2.Location = New System.Drawing.Point(614, 39)
        savePiclist2.Name = "savePiclist2"
        savePiclist2.Size = New System.Drawing.Size(15, 15)
        savePiclist2.TabIndex = 59
        savePiclist2.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Label104.Anchor = System.Windows.Forms.AnchorStyles.None
        Label104.AutoSize = True
        Label104.Location = New System.Drawing.Point(713, 42)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(49, 13)
        Label104.TabIndex = 1628
        Label104.Text = "Load List"
        '
        'PiclistboxLbQty2
        '
        PiclistboxLbQty2.Anchor = System.Windows.Forms.AnchorStyles.None
        PiclistboxLbQty2.AutoSize = True
        PiclistboxLbQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PiclistboxLbQty2.Location = New System.Drawing.Point(516, 29)
        PiclistboxLbQty2.Name = "PiclistboxLbQty2"
        PiclistboxLbQty2.Size = New System.Drawing.Size(13, 13)
        PiclistboxLbQty2.TabIndex = 103
        PiclistboxLbQty2.Text = "0"
        '
        'GroupBox13
        '
        GroupBox13.Controls.Add(SavedPicList3)
        GroupBox13.Controls.Add(Label91)
        GroupBox13.Controls.Add(Label92)
        GroupBox13.Controls.Add(PicSelSubtr3)
        GroupBox13.Controls.Add(PicturePreview3)
        GroupBox13.Controls.Add(Label93)
        GroupBox13.Controls.Add(Label94)
        GroupBox13.Controls.Add(Label95)
        GroupBox13.Controls.Add(Label96)
        GroupBox13.Controls.Add(PicChngeSel3)
        GroupBox13.Controls.Add(Label97)
        GroupBox13.Controls.Add(PictureListBox3)
        GroupBox13.Controls.Add(PicSeladd3)
        GroupBox13.Controls.Add(PiclistboxLbQty3)
        GroupBox13.Controls.Add(savePiclist3)
        GroupBox13.Controls.Add(PicListFont3)
        GroupBox13.Controls.Add(PicListTime3)
        GroupBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox13.ForeColor = System.Drawing.Color.White
        GroupBox13.Location = New System.Drawing.Point(3, 141)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(832, 64)
        GroupBox13.TabIndex = 1656
        GroupBox13.TabStop = False
        '
        'SavedPicList3
        '
        SavedPicList3.Anchor = System.Windows.Forms.AnchorStyles.None
        SavedPicList3.FlatAppearance.BorderSize = 0
        SavedPicList3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SavedPicList3.Image = My.Resources.Resources.add
        SavedPicList3.Location = New System.Drawing.Point(692, 38)
        SavedPicList3.Name = "SavedPicList3"
        SavedPicList3.Size = New System.Drawing.Size(18, 18)
        SavedPicList3.TabIndex = 1646
        SavedPicList3.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Label91.Anchor = System.Windows.Forms.AnchorStyles.None
        Label91.AutoSize = True
        Label91.ForeColor = System.Drawing.Color.White
        Label91.Location = New System.Drawing.Point(43, 38)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(38, 13)
        Label91.TabIndex = 1610
        Label91.Text = "Timing"
        '
        'Label92
        '
        Label92.Anchor = System.Windows.Forms.AnchorStyles.None
        Label92.AutoSize = True
        Label92.Location = New System.Drawing.Point(633, 16)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(25, 13)
        Label92.TabIndex = 97
        Label92.Text = "Add"
        '
        'PicSelSubtr3
        '
        PicSelSubtr3.Anchor = System.Windows.Forms.AnchorStyles.None
        PicSelSubtr3.FlatAppearance.BorderSize = 0
        PicSelSubtr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        PicSelSubtr3.Image = My.Resources.Resources.minus
        PicSelSubtr3.Location = New System.Drawing.Point(692, 12)
        PicSelSubtr3.Name = "PicSelSubtr3"
        PicSelSubtr3.Size = New System.Drawing.Size(18, 18)
        PicSelSubtr3.TabIndex = 1597
        PicSelSubtr3.UseVisualStyleBackColor = True
        '
        'PicturePreview3
        '
        PicturePreview3.Anchor = System.Windows.Forms.AnchorStyles.None
        PicturePreview3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PicturePreview3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PicturePreview3.Location = New System.Drawing.Point(776, 11)
        PicturePreview3.Name = "PicturePreview3"
        PicturePreview3.Size = New System.Drawing.Size(50, 48)
        PicturePreview3.TabIndex = 1585
        PicturePreview3.TabStop = False
        '
        'Label93
        '
        Label93.Anchor = System.Windows.Forms.AnchorStyles.None
        Label93.AutoSize = True
        Label93.Location = New System.Drawing.Point(713, 16)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(45, 13)
        Label93.TabIndex = 1596
    End Sub
End Class
