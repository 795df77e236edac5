Partial Class Menu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.ResetPlysViewers)
        Me.TabPage11.Controls.Add(Me.ResetControlsIL)
        Me.TabPage11.Controls.Add(Me.ResetTPlyIL)
        Me.TabPage11.Controls.Add(Me.ResetPlaylistsIL)
        Me.TabPage11.Controls.Add(Me.Label16)
        Me.TabPage11.Controls.Add(Me.Label17)
        Me.TabPage11.Controls.Add(Me.Label14)
        Me.TabPage11.Controls.Add(Me.Label15)
        Me.TabPage11.ForeColor = System.Drawing.Color.White
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(517, 63)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Main Controllers Locations Management"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(29, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(231, 15)
        Me.Label15.TabIndex = 1900
        Me.Label15.Text = "Reset the front controls to their initial locations"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Black
        Me.TabPage12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.GroupBox5)
        Me.TabPage12.ForeColor = System.Drawing.Color.White
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(517, 63)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Change Menu Settings"
        Me.TabPage12.ToolTipText = "Configuración General"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.ChangeRtMPicture)
        Me.GroupBox5.Controls.Add(Me.ChangelfMpicture)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(492, 46)
        Me.GroupBox5.TabIndex = 1676
        Me.GroupBox5.TabStop = False
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(298, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 15)
        Me.Label19.TabIndex = 99
        Me.Label19.Text = "Change the right Menu Picture"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(78, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 15)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Change the left Menu Picture"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(630, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 31)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Black
        Me.TabPage15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.GroupBox7)
        Me.TabPage15.ForeColor = System.Drawing.Color.White
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(517, 63)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Scan"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Black
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox7.Controls.Add(Me.ScanActv)
        Me.GroupBox7.Controls.Add(Me.EightPScanActv)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.ScanTiming)
        Me.GroupBox7.Controls.Add(Me.MainPScanActv)
        Me.GroupBox7.Controls.Add(Me.TwoPScanActv)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(506, 50)
        Me.GroupBox7.TabIndex = 1893
        Me.GroupBox7.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(400, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 15)
        Me.Label27.TabIndex = 1900
        Me.Label27.Text = "Timing: "
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'Timer11
        '
        Me.Timer11.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(559, 142)
        Me.Controls.Add(Me.CompactView)
        Me.Controls.Add(Me.MenClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PlayerCntrl1Load)
        Me.Controls.Add(Me.HelpLoad)
        Me.Controls.Add(Me.AccessCMdia)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.punlock)
        Me.Controls.Add(Me.bunlock)
        Me.Controls.Add(Me.gunlock)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, "The Start Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Menú de comienzo.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RemoteClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpInstBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaZneLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewControls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenFrontPresentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessCMdia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerCntrl1Load, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.playergrpcontrls.ResumeLayout(False)
        Me.playergrpcontrls.PerformLayout()
        CType(Me.ElimNateAllSelec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepeatCMPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.saveplaylist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.openplaylist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backselec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fowardselec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seleclist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.removeselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unpause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.songsearcherup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backselec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seleclist2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopselec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.removeselec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fowardselec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playselec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalGrouper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalGrouper2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.ViewAllFrontPictures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicContrlsIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.RndmJunkGroupBox.ResumeLayout(False)
        Me.RndmJunkGroupBox.PerformLayout()
        Me.playergrpcontrls2.ResumeLayout(False)
        Me.playergrpcontrls2.PerformLayout()
        CType(Me.ElimNateAllSelec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepeatMPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.songsearcherup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unpause2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.CompactView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
