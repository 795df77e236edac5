Partial Class Screener
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label93.Text = "Remove"
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(556, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(0, 13)
        Me.Label94.TabIndex = 98
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(121, 28)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 13)
        Me.Label95.TabIndex = 86
        Me.Label95.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(633, 40)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(48, 13)
        Me.Label96.TabIndex = 67
        Me.Label96.Text = "Save List"
        Me.PicChngeSel3.AutoSize = True
        Me.PicChngeSel3.Enabled = False
        Me.PicChngeSel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel3.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel3.Name = "PicChngeSel3"
        Me.PicChngeSel3.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel3.TabIndex = 25
        Me.PicChngeSel3.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel3.UseVisualStyleBackColor = True
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(713, 42)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(49, 13)
        Me.Label97.TabIndex = 1628
        Me.Label97.Text = "Load List"
        Me.PictureListBox3.AllowDrop = True
        Me.PictureListBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox3.FormattingEnabled = True
        Me.PictureListBox3.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox3.Name = "PictureListBox3"
        Me.PictureListBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox3.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox3.TabIndex = 8
        Me.PicSeladd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd3.FlatAppearance.BorderSize = 0
        Me.PicSeladd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd3.Image = My.Resources.Resources.add
        Me.PicSeladd3.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd3.Name = "PicSeladd3"
        Me.PicSeladd3.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd3.TabIndex = 49
        Me.PicSeladd3.UseVisualStyleBackColor = True
        Me.PiclistboxLbQty3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty3.AutoSize = True
        Me.PiclistboxLbQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty3.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty3.Name = "PiclistboxLbQty3"
        Me.PiclistboxLbQty3.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty3.TabIndex = 104
        Me.PiclistboxLbQty3.Text = "0"
        Me.savePiclist3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist3.FlatAppearance.BorderSize = 0
        Me.savePiclist3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist3.Image = My.Resources.Resources.page_save
        Me.savePiclist3.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist3.Name = "savePiclist3"
        Me.savePiclist3.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist3.TabIndex = 60
        Me.savePiclist3.UseVisualStyleBackColor = True
        Me.PicListFont3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont3.FlatAppearance.BorderSize = 0
        Me.PicListFont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont3.Image = My.Resources.Resources.font
        Me.PicListFont3.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont3.Name = "PicListFont3"
        Me.PicListFont3.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont3.TabIndex = 79
        Me.PicListFont3.UseVisualStyleBackColor = True
        Me.PicListTime3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime3.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime3.MaxLength = 4
        Me.PicListTime3.Name = "PicListTime3"
        Me.PicListTime3.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime3.TabIndex = 91
        Me.PicListTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox12.Controls.Add(Me.SavedPicList4)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.Label85)
        Me.GroupBox12.Controls.Add(Me.Label86)
        Me.GroupBox12.Controls.Add(Me.PicSelSubtr4)
        Me.GroupBox12.Controls.Add(Me.PicturePreview4)
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.Label90)
        Me.GroupBox12.Controls.Add(Me.PictureListBox4)
        Me.GroupBox12.Controls.Add(Me.PiclistboxLbQty4)
        Me.GroupBox12.Controls.Add(Me.PicSeladd4)
        Me.GroupBox12.Controls.Add(Me.PicChngeSel4)
        Me.GroupBox12.Controls.Add(Me.savePiclist4)
        Me.GroupBox12.Controls.Add(Me.PicListFont4)
        Me.GroupBox12.Controls.Add(Me.PicListTime4)
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(3, 211)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox12.TabIndex = 1655
        Me.GroupBox12.TabStop = False
        Me.SavedPicList4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList4.FlatAppearance.BorderSize = 0
        Me.SavedPicList4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList4.Image = My.Resources.Resources.add
        Me.SavedPicList4.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList4.Name = "SavedPicList4"
        Me.SavedPicList4.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList4.TabIndex = 1646
        Me.SavedPicList4.UseVisualStyleBackColor = True
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(43, 38)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 13)
        Me.Label84.TabIndex = 1610
        Me.Label84.Text = "Timing"
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(633, 16)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(25, 13)
        Me.Label85.TabIndex = 97
        Me.Label85.Text = "Add"
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(713, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 13)
        Me.Label86.TabIndex = 1596
        Me.Label86.Text = "Remove"
        Me.PicSelSubtr4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr4.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr4.Image = My.Resources.Resources.minus
        Me.PicSelSubtr4.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr4.Name = "PicSelSubtr4"
        Me.PicSelSubtr4.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr4.TabIndex = 1597
        Me.PicSelSubtr4.UseVisualStyleBackColor = True
        Me.PicturePreview4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview4.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview4.Name = "PicturePreview4"
        Me.PicturePreview4.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview4.TabIndex = 1586
        Me.PicturePreview4.TabStop = False
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(556, 29)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(0, 13)
        Me.Label87.TabIndex = 98
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(121, 28)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 13)
        Me.Label88.TabIndex = 86
        Me.Label88.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(633, 40)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 13)
        Me.Label89.TabIndex = 67
        Me.Label89.Text = "Save List"
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(713, 42)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(49, 13)
        Me.Label90.TabIndex = 1628
        Me.Label90.Text = "Load List"
        Me.PictureListBox4.AllowDrop = True
        Me.PictureListBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox4.FormattingEnabled = True
        Me.PictureListBox4.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox4.Name = "PictureListBox4"
        Me.PictureListBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox4.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox4.TabIndex = 11
        Me.PiclistboxLbQty4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty4.AutoSize = True
        Me.PiclistboxLbQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty4.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty4.Name = "PiclistboxLbQty4"
        Me.PiclistboxLbQty4.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty4.TabIndex = 105
        Me.PiclistboxLbQty4.Text = "0"
        Me.PicSeladd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd4.FlatAppearance.BorderSize = 0
        Me.PicSeladd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd4.Image = My.Resources.Resources.add
        Me.PicSeladd4.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd4.Name = "PicSeladd4"
        Me.PicSeladd4.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd4.TabIndex = 50
        Me.PicSeladd4.UseVisualStyleBackColor = True
        Me.PicChngeSel4.AutoSize = True
        Me.PicChngeSel4.Enabled = False
        Me.PicChngeSel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel4.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel4.Name = "PicChngeSel4"
        Me.PicChngeSel4.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel4.TabIndex = 26
        Me.PicChngeSel4.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.PicChngeSel4.UseVisualStyleBackColor = True
        Me.savePiclist4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist4.FlatAppearance.BorderSize = 0
        Me.savePiclist4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist4.Image = My.Resources.Resources.page_save
        Me.savePiclist4.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist4.Name = "savePiclist4"
        Me.savePiclist4.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist4.TabIndex = 61
        Me.savePiclist4.UseVisualStyleBackColor = True
        Me.PicListFont4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont4.FlatAppearance.BorderSize = 0
        Me.PicListFont4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont4.Image = My.Resources.Resources.font
        Me.PicListFont4.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont4.Name = "PicListFont4"
        Me.PicListFont4.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont4.TabIndex = 80
        Me.PicListFont4.UseVisualStyleBackColor = True
        Me.PicListTime4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime4.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime4.MaxLength = 4
        Me.PicListTime4.Name = "PicListTime4"
        Me.PicListTime4.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime4.TabIndex = 92
        Me.PicListTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox11.Controls.Add(Me.SavedPicList5)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.Label80)
        Me.GroupBox11.Controls.Add(Me.PicSelSubtr5)
        Me.GroupBox11.Controls.Add(Me.PicturePreview5)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Controls.Add(Me.Label83)
        Me.GroupBox11.Controls.Add(Me.PictureListBox5)
        Me.GroupBox11.Controls.Add(Me.PiclistboxLbQty5)
        Me.GroupBox11.Controls.Add(Me.PicSeladd5)
        Me.GroupBox11.Controls.Add(Me.savePiclist5)
        Me.GroupBox11.Controls.Add(Me.PicListFont5)
        Me.GroupBox11.Controls.Add(Me.PicChngeSel5)
        Me.GroupBox11.Controls.Add(Me.PicListTime5)
        Me.GroupBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(3, 281)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox11.TabIndex = 1654
        Me.GroupBox11.TabStop = False
        Me.SavedPicList5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList5.FlatAppearance.BorderSize = 0
        Me.SavedPicList5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList5.Image = My.Resources.Resources.add
        Me.SavedPicList5.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList5.Name = "SavedPicList5"
        Me.SavedPicList5.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList5.TabIndex = 1646
        Me.SavedPicList5.UseVisualStyleBackColor = True
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(43, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 1610
        Me.Label77.Text = "Timing"
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(633, 16)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(25, 13)
        Me.Label78.TabIndex = 97
        Me.Label78.Text = "Add"
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(713, 16)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 13)
        Me.Label79.TabIndex = 1596
        Me.Label79.Text = "Remove"
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(556, 29)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(0, 13)
        Me.Label80.TabIndex = 98
        Me.PicSelSubtr5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr5.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr5.Image = My.Resources.Resources.minus
        Me.PicSelSubtr5.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr5.Name = "PicSelSubtr5"
        Me.PicSelSubtr5.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr5.TabIndex = 1597
        Me.PicSelSubtr5.UseVisualStyleBackColor = True
        Me.PicturePreview5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview5.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview5.Name = "PicturePreview5"
        Me.PicturePreview5.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview5.TabIndex = 1587
        Me.PicturePreview5.TabStop = False
        Me.Label81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(121, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(48, 13)
        Me.Label81.TabIndex = 86
        Me.Label81.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(633, 40)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(48, 13)
        Me.Label82.TabIndex = 67
        Me.Label82.Text = "Save List"
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(713, 42)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(49, 13)
        Me.Label83.TabIndex = 1628
        Me.Label83.Text = "Load List"
        Me.PictureListBox5.AllowDrop = True
        Me.PictureListBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox5.FormattingEnabled = True
        Me.PictureListBox5.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox5.Name = "PictureListBox5"
        Me.PictureListBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox5.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox5.TabIndex = 14
        Me.PiclistboxLbQty5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty5.AutoSize = True
        Me.PiclistboxLbQty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty5.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty5.Name = "PiclistboxLbQty5"
        Me.PiclistboxLbQty5.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty5.TabIndex = 106
        Me.PiclistboxLbQty5.Text = "0"
        Me.PicSeladd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd5.FlatAppearance.BorderSize = 0
        Me.PicSeladd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd5.Image = My.Resources.Resources.add
        Me.PicSeladd5.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd5.Name = "PicSeladd5"
        Me.PicSeladd5.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd5.TabIndex = 51
        Me.PicSeladd5.UseVisualStyleBackColor = True
        Me.savePiclist5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist5.FlatAppearance.BorderSize = 0
        Me.savePiclist5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist5.Image = My.Resources.Resources.page_save
        Me.savePiclist5.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist5.Name = "savePiclist5"
        Me.savePiclist5.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist5.TabIndex = 64
        Me.savePiclist5.UseVisualStyleBackColor = True
        Me.PicListFont5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont5.FlatAppearance.BorderSize = 0
        Me.PicListFont5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont5.Image = My.Resources.Resources.font
        Me.PicListFont5.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont5.Name = "PicListFont5"
        Me.PicListFont5.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont5.TabIndex = 81
        Me.PicListFont5.UseVisualStyleBackColor = True
        Me.PicChngeSel5.AutoSize = True
        Me.PicChngeSel5.Enabled = False
        Me.PicChngeSel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel5.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel5.Name = "PicChngeSel5"
        Me.PicChngeSel5.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel5.TabIndex = 27
        Me.PicChngeSel5.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel5.UseVisualStyleBackColor = True
        Me.PicListTime5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime5.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime5.MaxLength = 4
        Me.PicListTime5.Name = "PicListTime5"
        Me.PicListTime5.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime5.TabIndex = 93
        Me.PicListTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox10.Controls.Add(Me.SavedPicList6)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.PicSelSubtr6)
        Me.GroupBox10.Controls.Add(Me.PicturePreview6)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.PictureListBox6)
        Me.GroupBox10.Controls.Add(Me.PiclistboxLbQty6)
        Me.GroupBox10.Controls.Add(Me.PicSeladd6)
        Me.GroupBox10.Controls.Add(Me.savePiclist6)
        Me.GroupBox10.Controls.Add(Me.PicListFont6)
        Me.GroupBox10.Controls.Add(Me.PicListTime6)
        Me.GroupBox10.Controls.Add(Me.PicChngeSel6)
        Me.GroupBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(4, 351)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox10.TabIndex = 1653
        Me.GroupBox10.TabStop = False
        Me.SavedPicList6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList6.FlatAppearance.BorderSize = 0
        Me.SavedPicList6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList6.Image = My.Resources.Resources.add
        Me.SavedPicList6.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList6.Name = "SavedPicList6"
        Me.SavedPicList6.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList6.TabIndex = 1646
        Me.SavedPicList6.UseVisualStyleBackColor = True
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(43, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 1610
        Me.Label12.Text = "Timing"
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(633, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "Add"
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(713, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 1596
        Me.Label38.Text = "Remove"
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(556, 29)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 13)
        Me.Label73.TabIndex = 98
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(121, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(48, 13)
        Me.Label74.TabIndex = 86
        Me.Label74.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicSelSubtr6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr6.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr6.Image = My.Resources.Resources.minus
        Me.PicSelSubtr6.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr6.Name = "PicSelSubtr6"
        Me.PicSelSubtr6.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr6.TabIndex = 1597
        Me.PicSelSubtr6.UseVisualStyleBackColor = True
        Me.PicturePreview6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview6.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview6.Name = "PicturePreview6"
        Me.PicturePreview6.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview6.TabIndex = 1588
        Me.PicturePreview6.TabStop = False
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(633, 40)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(48, 13)
        Me.Label75.TabIndex = 67
        Me.Label75.Text = "Save List"
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(713, 42)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 13)
        Me.Label76.TabIndex = 1628
        Me.Label76.Text = "Load List"
        Me.PictureListBox6.AllowDrop = True
        Me.PictureListBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox6.FormattingEnabled = True
        Me.PictureListBox6.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox6.Name = "PictureListBox6"
        Me.PictureListBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox6.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox6.TabIndex = 0
        Me.PiclistboxLbQty6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty6.AutoSize = True
        Me.PiclistboxLbQty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty6.Location = New System.Drawing.Point(515, 30)
        Me.PiclistboxLbQty6.Name = "PiclistboxLbQty6"
        Me.PiclistboxLbQty6.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty6.TabIndex = 107
        Me.PiclistboxLbQty6.Text = "0"
        Me.PicSeladd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd6.FlatAppearance.BorderSize = 0
        Me.PicSeladd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd6.Image = My.Resources.Resources.add
        Me.PicSeladd6.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd6.Name = "PicSeladd6"
        Me.PicSeladd6.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd6.TabIndex = 52
        Me.PicSeladd6.UseVisualStyleBackColor = True
        Me.savePiclist6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist6.FlatAppearance.BorderSize = 0
        Me.savePiclist6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist6.Image = My.Resources.Resources.page_save
        Me.savePiclist6.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist6.Name = "savePiclist6"
        Me.savePiclist6.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist6.TabIndex = 63
        Me.savePiclist6.UseVisualStyleBackColor = True
        Me.PicListFont6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont6.FlatAppearance.BorderSize = 0
        Me.PicListFont6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont6.Image = My.Resources.Resources.font
        Me.PicListFont6.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont6.Name = "PicListFont6"
        Me.PicListFont6.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont6.TabIndex = 82
        Me.PicListFont6.UseVisualStyleBackColor = True
        Me.PicListTime6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime6.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime6.MaxLength = 4
        Me.PicListTime6.Name = "PicListTime6"
        Me.PicListTime6.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime6.TabIndex = 94
        Me.PicListTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PicChngeSel6.AutoSize = True
        Me.PicChngeSel6.Enabled = False
        Me.PicChngeSel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel6.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel6.Name = "PicChngeSel6"
        Me.PicChngeSel6.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel6.TabIndex = 28
        Me.PicChngeSel6.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.PicChngeSel6.UseVisualStyleBackColor = True
        Me.GroupBox9.Controls.Add(Me.SavedPicList7)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.PicSelSubtr7)
        Me.GroupBox9.Controls.Add(Me.PicturePreview7)
        Me.GroupBox9.Controls.Add(Me.PictureListBox7)
        Me.GroupBox9.Controls.Add(Me.PiclistboxLbQty7)
        Me.GroupBox9.Controls.Add(Me.PicSeladd7)
        Me.GroupBox9.Controls.Add(Me.savePiclist7)
        Me.GroupBox9.Controls.Add(Me.PicListFont7)
        Me.GroupBox9.Controls.Add(Me.PicChngeSel7)
        Me.GroupBox9.Controls.Add(Me.PicListTime7)
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(4, 421)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox9.TabIndex = 1652
        Me.GroupBox9.TabStop = False
        Me.SavedPicList7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList7.FlatAppearance.BorderSize = 0
        Me.SavedPicList7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList7.Image = My.Resources.Resources.add
        Me.SavedPicList7.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList7.Name = "SavedPicList7"
        Me.SavedPicList7.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList7.TabIndex = 1646
        Me.SavedPicList7.UseVisualStyleBackColor = True
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(43, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1610
        Me.Label1.Text = "Timing"
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(633, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 13)
        Me.Label67.TabIndex = 97
        Me.Label67.Text = "Add"
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(713, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 13)
        Me.Label68.TabIndex = 1596
        Me.Label68.Text = "Remove"
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(556, 29)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 13)
        Me.Label69.TabIndex = 98
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(121, 28)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(48, 13)
        Me.Label70.TabIndex = 86
        Me.Label70.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(633, 40)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(48, 13)
        Me.Label71.TabIndex = 67
        Me.Label71.Text = "Save List"
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(713, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(49, 13)
        Me.Label72.TabIndex = 1628
        Me.Label72.Text = "Load List"
        Me.PicSelSubtr7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr7.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr7.Image = My.Resources.Resources.minus
        Me.PicSelSubtr7.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr7.Name = "PicSelSubtr7"
        Me.PicSelSubtr7.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr7.TabIndex = 1597
        Me.PicSelSubtr7.UseVisualStyleBackColor = True
        Me.PicturePreview7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview7.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview7.Name = "PicturePreview7"
        Me.PicturePreview7.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview7.TabIndex = 1589
        Me.PicturePreview7.TabStop = False
        Me.PictureListBox7.AllowDrop = True
        Me.PictureListBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox7.FormattingEnabled = True
        Me.PictureListBox7.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox7.Name = "PictureListBox7"
        Me.PictureListBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox7.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox7.TabIndex = 19
        Me.PiclistboxLbQty7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty7.AutoSize = True
        Me.PiclistboxLbQty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty7.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty7.Name = "PiclistboxLbQty7"
        Me.PiclistboxLbQty7.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty7.TabIndex = 108
        Me.PiclistboxLbQty7.Text = "0"
        Me.PicSeladd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd7.FlatAppearance.BorderSize = 0
        Me.PicSeladd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd7.Image = My.Resources.Resources.add
        Me.PicSeladd7.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd7.Name = "PicSeladd7"
        Me.PicSeladd7.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd7.TabIndex = 53
        Me.PicSeladd7.UseVisualStyleBackColor = True
        Me.savePiclist7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist7.FlatAppearance.BorderSize = 0
        Me.savePiclist7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist7.Image = My.Resources.Resources.page_save
        Me.savePiclist7.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist7.Name = "savePiclist7"
        Me.savePiclist7.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist7.TabIndex = 65
        Me.savePiclist7.UseVisualStyleBackColor = True
        Me.PicListFont7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont7.FlatAppearance.BorderSize = 0
        Me.PicListFont7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont7.Image = My.Resources.Resources.font
        Me.PicListFont7.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont7.Name = "PicListFont7"
        Me.PicListFont7.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont7.TabIndex = 83
        Me.PicListFont7.UseVisualStyleBackColor = True
        Me.PicChngeSel7.AutoSize = True
        Me.PicChngeSel7.Enabled = False
        Me.PicChngeSel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel7.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel7.Name = "PicChngeSel7"
        Me.PicChngeSel7.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel7.TabIndex = 29
        Me.PicChngeSel7.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel7.UseVisualStyleBackColor = True
        Me.PicListTime7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime7.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime7.MaxLength = 4
        Me.PicListTime7.Name = "PicListTime7"
        Me.PicListTime7.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime7.TabIndex = 95
        Me.PicListTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox8.Controls.Add(Me.SavedPicList8)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.PicSelSubtr8)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.PicturePreview8)
        Me.GroupBox8.Controls.Add(Me.PictureListBox8)
        Me.GroupBox8.Controls.Add(Me.PicChngeSel8)
        Me.GroupBox8.Controls.Add(Me.PicListTime8)
        Me.GroupBox8.Controls.Add(Me.PicListFont8)
        Me.GroupBox8.Controls.Add(Me.PiclistboxLbQty8)
        Me.GroupBox8.Controls.Add(Me.savePiclist8)
        Me.GroupBox8.Controls.Add(Me.PicSeladd8)
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(3, 491)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox8.TabIndex = 1651
        Me.GroupBox8.TabStop = False
        Me.SavedPicList8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList8.FlatAppearance.BorderSize = 0
        Me.SavedPicList8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList8.Image = My.Resources.Resources.add
        Me.SavedPicList8.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList8.Name = "SavedPicList8"
        Me.SavedPicList8.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList8.TabIndex = 1646
        Me.SavedPicList8.UseVisualStyleBackColor = True
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(43, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 1610
        Me.Label60.Text = "Timing"
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(633, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 13)
        Me.Label61.TabIndex = 97
        Me.Label61.Text = "Add"
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(713, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 1596
        Me.Label62.Text = "Remove"
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(556, 29)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 13)
        Me.Label63.TabIndex = 98
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(121, 28)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(48, 13)
        Me.Label64.TabIndex = 86
        Me.Label64.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(633, 40)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 13)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "Save List"
        Me.PicSelSubtr8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr8.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr8.Image = My.Resources.Resources.minus
        Me.PicSelSubtr8.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr8.Name = "PicSelSubtr8"
        Me.PicSelSubtr8.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr8.TabIndex = 1597
        Me.PicSelSubtr8.UseVisualStyleBackColor = True
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(713, 42)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 13)
        Me.Label66.TabIndex = 1628
        Me.Label66.Text = "Load List"
        Me.PicturePreview8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub
End Class
