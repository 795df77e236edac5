Partial Class Screener
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PictureListBox10
        '
        Me.PictureListBox10.FormattingEnabled = True
        Me.PictureListBox10.Location = New System.Drawing.Point(175, 15)
        Me.PictureListBox10.Name = "PictureListBox10"
        Me.PictureListBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox10.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox10.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(43, 38)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 1610
        Me.Label44.Text = "Timing"
        '
        'PicChngeSel10
        '
        Me.PicChngeSel10.AutoSize = True
        Me.PicChngeSel10.Enabled = False
        Me.PicChngeSel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel10.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel10.Name = "PicChngeSel10"
        Me.PicChngeSel10.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel10.TabIndex = 24
        Me.PicChngeSel10.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel10.UseVisualStyleBackColor = True
        '
        'PicSeladd10
        '
        Me.PicSeladd10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd10.FlatAppearance.BorderSize = 0
        Me.PicSeladd10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd10.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd10.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd10.Name = "PicSeladd10"
        Me.PicSeladd10.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd10.TabIndex = 48
        Me.PicSeladd10.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(633, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 13)
        Me.Label45.TabIndex = 97
        Me.Label45.Text = "Add"
        '
        'PicListFont10
        '
        Me.PicListFont10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont10.FlatAppearance.BorderSize = 0
        Me.PicListFont10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont10.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont10.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont10.Name = "PicListFont10"
        Me.PicListFont10.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont10.TabIndex = 78
        Me.PicListFont10.UseVisualStyleBackColor = True
        '
        'savePiclist10
        '
        Me.savePiclist10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist10.FlatAppearance.BorderSize = 0
        Me.savePiclist10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savePiclist10.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist10.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist10.Name = "savePiclist10"
        Me.savePiclist10.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist10.TabIndex = 59
        Me.savePiclist10.UseVisualStyleBackColor = True
        '
        'PicListTime10
        '
        Me.PicListTime10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime10.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime10.MaxLength = 4
        Me.PicListTime10.Name = "PicListTime10"
        Me.PicListTime10.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime10.TabIndex = 90
        Me.PicListTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(713, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 1596
        Me.Label48.Text = "Remove"
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(556, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(0, 13)
        Me.Label49.TabIndex = 98
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(121, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 13)
        Me.Label50.TabIndex = 86
        Me.Label50.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(633, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 13)
        Me.Label51.TabIndex = 67
        Me.Label51.Text = "Save List"
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(713, 42)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(49, 13)
        Me.Label52.TabIndex = 1628
        Me.Label52.Text = "Load List"
        '
        'PiclistboxLbQty10
        '
        Me.PiclistboxLbQty10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty10.AutoSize = True
        Me.PiclistboxLbQty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty10.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty10.Name = "PiclistboxLbQty10"
        Me.PiclistboxLbQty10.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty10.TabIndex = 103
        Me.PiclistboxLbQty10.Text = "0"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SavedPicList11)
        Me.GroupBox5.Controls.Add(Me.PicSelSubtr11)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.PicturePreview11)
        Me.GroupBox5.Controls.Add(Me.PictureListBox11)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.PicChngeSel11)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.PicSeladd11)
        Me.GroupBox5.Controls.Add(Me.PiclistboxLbQty11)
        Me.GroupBox5.Controls.Add(Me.savePiclist11)
        Me.GroupBox5.Controls.Add(Me.PicListFont11)
        Me.GroupBox5.Controls.Add(Me.PicListTime11)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(3, 141)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox5.TabIndex = 1655
        Me.GroupBox5.TabStop = False
        '
        'SavedPicList11
        '
        Me.SavedPicList11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList11.FlatAppearance.BorderSize = 0
        Me.SavedPicList11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList11.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.SavedPicList11.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList11.Name = "SavedPicList11"
        Me.SavedPicList11.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList11.TabIndex = 1649
        Me.SavedPicList11.UseVisualStyleBackColor = True
        '
        'PicSelSubtr11
        '
        Me.PicSelSubtr11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr11.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr11.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr11.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr11.Name = "PicSelSubtr11"
        Me.PicSelSubtr11.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr11.TabIndex = 1597
        Me.PicSelSubtr11.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(43, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 1610
        Me.Label34.Text = "Timing"
        '
        'PicturePreview11
        '
        Me.PicturePreview11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview11.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview11.Name = "PicturePreview11"
        Me.PicturePreview11.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview11.TabIndex = 1599
        Me.PicturePreview11.TabStop = False
        '
        'PictureListBox11
        '
        Me.PictureListBox11.AllowDrop = True
        Me.PictureListBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox11.FormattingEnabled = True
        Me.PictureListBox11.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox11.Name = "PictureListBox11"
        Me.PictureListBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox11.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox11.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(633, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 13)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "Add"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(713, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 1596
        Me.Label36.Text = "Remove"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(556, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 13)
        Me.Label37.TabIndex = 98
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(121, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicChngeSel11
        '
        Me.PicChngeSel11.AutoSize = True
        Me.PicChngeSel11.Enabled = False
        Me.PicChngeSel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel11.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel11.Name = "PicChngeSel11"
        Me.PicChngeSel11.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel11.TabIndex = 25
        Me.PicChngeSel11.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel11.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(633, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 67
        Me.Label41.Text = "Save List"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(713, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 1628
        Me.Label43.Text = "Load List"
        '
        'PicSeladd11
        '
        Me.PicSeladd11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd11.FlatAppearance.BorderSize = 0
        Me.PicSeladd11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd11.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd11.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd11.Name = "PicSeladd11"
        Me.PicSeladd11.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd11.TabIndex = 49
        Me.PicSeladd11.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty11
        '
        Me.PiclistboxLbQty11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty11.AutoSize = True
        Me.PiclistboxLbQty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty11.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty11.Name = "PiclistboxLbQty11"
        Me.PiclistboxLbQty11.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty11.TabIndex = 104
        Me.PiclistboxLbQty11.Text = "0"
        '
        'savePiclist11
        '
        Me.savePiclist11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist11.FlatAppearance.BorderSize = 0
        Me.savePiclist11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savePiclist11.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist11.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist11.Name = "savePiclist11"
        Me.savePiclist11.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist11.TabIndex = 60
        Me.savePiclist11.UseVisualStyleBackColor = True
        '
        'PicListFont11
        '
        Me.PicListFont11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont11.FlatAppearance.BorderSize = 0
        Me.PicListFont11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont11.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont11.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont11.Name = "PicListFont11"
        Me.PicListFont11.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont11.TabIndex = 79
        Me.PicListFont11.UseVisualStyleBackColor = True
        '
        'PicListTime11
        '
        Me.PicListTime11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime11.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime11.MaxLength = 4
        Me.PicListTime11.Name = "PicListTime11"
        Me.PicListTime11.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime11.TabIndex = 91
        Me.PicListTime11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SavedPicList12)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.PicSelSubtr12)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.PicturePreview12)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.PictureListBox12)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.PicChngeSel12)
        Me.GroupBox4.Controls.Add(Me.PicListTime12)
        Me.GroupBox4.Controls.Add(Me.PicListFont12)
        Me.GroupBox4.Controls.Add(Me.PiclistboxLbQty12)
        Me.GroupBox4.Controls.Add(Me.PicSeladd12)
        Me.GroupBox4.Controls.Add(Me.savePiclist12)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(3, 211)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox4.TabIndex = 1654
        Me.GroupBox4.TabStop = False
        '
        'SavedPicList12
        '
        Me.SavedPicList12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList12.FlatAppearance.BorderSize = 0
        Me.SavedPicList12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList12.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.SavedPicList12.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList12.Name = "SavedPicList12"
        Me.SavedPicList12.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList12.TabIndex = 1649
        Me.SavedPicList12.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(43, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 1610
        Me.Label25.Text = "Timing"
        '
        'PicSelSubtr12
        '
        Me.PicSelSubtr12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr12.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr12.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr12.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr12.Name = "PicSelSubtr12"
        Me.PicSelSubtr12.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr12.TabIndex = 1597
        Me.PicSelSubtr12.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(633, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 13)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "Add"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(713, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 1596
        Me.Label27.Text = "Remove"
        '
        'PicturePreview12
        '
        Me.PicturePreview12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview12.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview12.Name = "PicturePreview12"
        Me.PicturePreview12.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview12.TabIndex = 1600
        Me.PicturePreview12.TabStop = False
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(556, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 98
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(121, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 13)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureListBox12
        '
        Me.PictureListBox12.AllowDrop = True
        Me.PictureListBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox12.FormattingEnabled = True
        Me.PictureListBox12.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox12.Name = "PictureListBox12"
        Me.PictureListBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox12.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox12.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(633, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "Save List"
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(713, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 1628
        Me.Label33.Text = "Load List"
        '
        'PicChngeSel12
        '
        Me.PicChngeSel12.AutoSize = True
        Me.PicChngeSel12.Enabled = False
        Me.PicChngeSel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel12.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel12.Name = "PicChngeSel12"
        Me.PicChngeSel12.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel12.TabIndex = 26
        Me.PicChngeSel12.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel12.UseVisualStyleBackColor = True
        '
        'PicListTime12
        '
        Me.PicListTime12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime12.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime12.MaxLength = 4
        Me.PicListTime12.Name = "PicListTime12"
        Me.PicListTime12.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime12.TabIndex = 92
        Me.PicListTime12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PicListFont12
        '
        Me.PicListFont12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont12.FlatAppearance.BorderSize = 0
        Me.PicListFont12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont12.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont12.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont12.Name = "PicListFont12"
        Me.PicListFont12.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont12.TabIndex = 80
        Me.PicListFont12.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty12
        '
        Me.PiclistboxLbQty12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty12.AutoSize = True
        Me.PiclistboxLbQty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty12.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty12.Name = "PiclistboxLbQty12"
        Me.PiclistboxLbQty12.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty12.TabIndex = 105
        Me.PiclistboxLbQty12.Text = "0"
        '
        'PicSeladd12
        '
        Me.PicSeladd12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd12.FlatAppearance.BorderSize = 0
        Me.PicSeladd12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd12.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd12.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd12.Name = "PicSeladd12"
        Me.PicSeladd12.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd12.TabIndex = 50
        Me.PicSeladd12.UseVisualStyleBackColor = True
        '
        'savePiclist12
        '
        Me.savePiclist12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist12.FlatAppearance.BorderSize = 0
        Me.savePiclist12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist12.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist12.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist12.Name = "savePiclist12"
        Me.savePiclist12.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist12.TabIndex = 61
        Me.savePiclist12.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SavedPicList13)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.PicSelSubtr13)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.PictureListBox13)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.PicturePreview13)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.PiclistboxLbQty13)
        Me.GroupBox3.Controls.Add(Me.PicListFont13)
        Me.GroupBox3.Controls.Add(Me.PicChngeSel13)
        Me.GroupBox3.Controls.Add(Me.PicListTime13)
        Me.GroupBox3.Controls.Add(Me.PicSeladd13)
        Me.GroupBox3.Controls.Add(Me.savePiclist13)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(3, 281)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox3.TabIndex = 1653
        Me.GroupBox3.TabStop = False
        '
        'SavedPicList13
        '
        Me.SavedPicList13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList13.FlatAppearance.BorderSize = 0
        Me.SavedPicList13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList13.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.SavedPicList13.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList13.Name = "SavedPicList13"
        Me.SavedPicList13.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList13.TabIndex = 1649
        Me.SavedPicList13.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(43, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 1610
        Me.Label18.Text = "Timing"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(633, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 13)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "Add"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(713, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 1596
        Me.Label20.Text = "Remove"
        '
        'PicSelSubtr13
        '
        Me.PicSelSubtr13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr13.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr13.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr13.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr13.Name = "PicSelSubtr13"
        Me.PicSelSubtr13.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr13.TabIndex = 1597
        Me.PicSelSubtr13.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(556, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 98
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(121, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureListBox13
        '
        Me.PictureListBox13.AllowDrop = True
        Me.PictureListBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox13.FormattingEnabled = True
        Me.PictureListBox13.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox13.Name = "PictureListBox13"
        Me.PictureListBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox13.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox13.TabIndex = 14
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(633, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Save List"
        '
        'PicturePreview13
        '
        Me.PicturePreview13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview13.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview13.Name = "PicturePreview13"
        Me.PicturePreview13.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview13.TabIndex = 1601
        Me.PicturePreview13.TabStop = False
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(713, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 1628
        Me.Label24.Text = "Load List"
        '
        'PiclistboxLbQty13
        '
        Me.PiclistboxLbQty13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty13.AutoSize = True
        Me.PiclistboxLbQty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty13.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty13.Name = "PiclistboxLbQty13"
        Me.PiclistboxLbQty13.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty13.TabIndex = 106
        Me.PiclistboxLbQty13.Text = "0"
        '
        'PicListFont13
        '
        Me.PicListFont13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont13.FlatAppearance.BorderSize = 0
        Me.PicListFont13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont13.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont13.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont13.Name = "PicListFont13"
        Me.PicListFont13.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont13.TabIndex = 81
        Me.PicListFont13.UseVisualStyleBackColor = True
        '
        'PicChngeSel13
        '
        Me.PicChngeSel13.AutoSize = True
        Me.PicChngeSel13.Enabled = False
        Me.PicChngeSel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel13.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel13.Name = "PicChngeSel13"
        Me.PicChngeSel13.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel13.TabIndex = 27
        Me.PicChngeSel13.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel13.UseVisualStyleBackColor = True
        '
        'PicListTime13
        '
        Me.PicListTime13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime13.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime13.MaxLength = 4
        Me.PicListTime13.Name = "PicListTime13"
        Me.PicListTime13.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime13.TabIndex = 93
        Me.PicListTime13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PicSeladd13
        '
        Me.PicSeladd13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd13.FlatAppearance.BorderSize = 0
        Me.PicSeladd13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd13.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd13.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd13.Name = "PicSeladd13"
        Me.PicSeladd13.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd13.TabIndex = 51
        Me.PicSeladd13.UseVisualStyleBackColor = True
        '
        'savePiclist13
        '
        Me.savePiclist13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist13.FlatAppearance.BorderSize = 0
        Me.savePiclist13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist13.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist13.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist13.Name = "savePiclist13"
        Me.savePiclist13.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist13.TabIndex = 64
        Me.savePiclist13.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SavedPicList14)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.PicSelSubtr14)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.PicturePreview14)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.PictureListBox14)
        Me.GroupBox2.Controls.Add(Me.PiclistboxLbQty14)
        Me.GroupBox2.Controls.Add(Me.PicSeladd14)
        Me.GroupBox2.Controls.Add(Me.savePiclist14)
        Me.GroupBox2.Controls.Add(Me.PicListFont14)
        Me.GroupBox2.Controls.Add(Me.PicChngeSel14)
        Me.GroupBox2.Controls.Add(Me.PicListTime14)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(4, 351)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox2.TabIndex = 1652
        Me.GroupBox2.TabStop = False
        '
        'SavedPicList14
        '
        Me.SavedPicList14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList14.FlatAppearance.BorderSize = 0
        Me.SavedPicList14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList14.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.SavedPicList14.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList14.Name = "SavedPicList14"
        Me.SavedPicList14.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList14.TabIndex = 1649
        Me.SavedPicList14.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(43, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 1610
        Me.Label9.Text = "Timing"
        '
        'PicSelSubtr14
        '
        Me.PicSelSubtr14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr14.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr14.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr14.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr14.Name = "PicSelSubtr14"
        Me.PicSelSubtr14.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr14.TabIndex = 1597
        Me.PicSelSubtr14.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(633, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Add"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(713, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 1596
        Me.Label11.Text = "Remove"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(556, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 13)
        Me.Label13.TabIndex = 98
        '
        'PicturePreview14
        '
        Me.PicturePreview14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview14.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview14.Name = "PicturePreview14"
        Me.PicturePreview14.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview14.TabIndex = 1602
        Me.PicturePreview14.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(121, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(633, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Save List"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(713, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 13)
        Me.Label17.TabIndex = 1628
        Me.Label17.Text = "Load List"
        '
        'PictureListBox14
        '
        Me.PictureListBox14.AllowDrop = True
        Me.PictureListBox14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox14.FormattingEnabled = True
        Me.PictureListBox14.Location = New System.Drawing.Point(175, 15)
        Me.PictureListBox14.Name = "PictureListBox14"
        Me.PictureListBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox14.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox14.TabIndex = 0
        '
        'PiclistboxLbQty14
        '
        Me.PiclistboxLbQty14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty14.AutoSize = True
        Me.PiclistboxLbQty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty14.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty14.Name = "PiclistboxLbQty14"
        Me.PiclistboxLbQty14.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty14.TabIndex = 107
        Me.PiclistboxLbQty14.Text = "0"
        '
        'PicSeladd14
        '
        Me.PicSeladd14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd14.FlatAppearance.BorderSize = 0
        Me.PicSeladd14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd14.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd14.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd14.Name = "PicSeladd14"
        Me.PicSeladd14.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd14.TabIndex = 52
        Me.PicSeladd14.UseVisualStyleBackColor = True
        '
        'savePiclist14
        '
        Me.savePiclist14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist14.FlatAppearance.BorderSize = 0
        Me.savePiclist14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist14.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist14.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist14.Name = "savePiclist14"
        Me.savePiclist14.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist14.TabIndex = 63
        Me.savePiclist14.UseVisualStyleBackColor = True
        '
        'PicListFont14
        '
        Me.PicListFont14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont14.FlatAppearance.BorderSize = 0
        Me.PicListFont14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont14.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont14.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont14.Name = "PicListFont14"
        Me.PicListFont14.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont14.TabIndex = 82
        Me.PicListFont14.UseVisualStyleBackColor = True
        '
        'PicChngeSel14
        '
        Me.PicChngeSel14.AutoSize = True
        Me.PicChngeSel14.Enabled = False
        Me.PicChngeSel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel14.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel14.Name = "PicChngeSel14"
        Me.PicChngeSel14.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel14.TabIndex = 28
        Me.PicChngeSel14.Text = "Select"
        Me.PicChngeSel14.UseVisualStyleBackColor = True
        '
        'PicListTime14
        '
        Me.PicListTime14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime14.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime14.MaxLength = 4
        Me.PicListTime14.Name = "PicListTime14"
        Me.PicListTime14.Size = New System.Drawing.Size(32, 20)
        Me.PicListTime14.TabIndex = 94
        Me.PicListTime14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SavedPicList15)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PicSelSubtr15)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.PicturePreview15)
        Me.GroupBox1.Controls.Add(Me.PictureListBox15)
        Me.GroupBox1.Controls.Add(Me.PicListFont15)
        Me.GroupBox1.Controls.Add(Me.PicChngeSel15)
        Me.GroupBox1.Controls.Add(Me.PicListTime15)
        Me.GroupBox1.Controls.Add(Me.PicSeladd15)
        Me.GroupBox1.Controls.Add(Me.savePiclist15)
        Me.GroupBox1.Controls.Add(Me.PiclistboxLbQty15)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(4, 421)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox1.TabIndex = 1651
        Me.GroupBox1.TabStop = False
        '
        'SavedPicList15
        '
        Me.SavedPicList15.Anchor = System.Windows.Forms.AnchorStyles.None
    End Sub

End Class
