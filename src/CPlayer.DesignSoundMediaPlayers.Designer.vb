Option Compare Text

Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports PELNELIA.CPlayer
Imports AxShockwaveFlashObjects

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart72()
        '
        'VideoScreen5
        '
        Me.VideoScreen5.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen5.TabIndex = 1666
        Me.VideoScreen5.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen5, "View Video on Pop Out Picture Frame 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & _
        "er el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 13.")
        Me.VideoScreen5.UseVisualStyleBackColor = False
        '
        'VideoScreen4
        '
        Me.VideoScreen4.AutoSize = True
        Me.VideoScreen4.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen4.FlatAppearance.BorderSize = 0
        Me.VideoScreen4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen4.Location = New System.Drawing.Point(811, 291)
        Me.VideoScreen4.Name = "VideoScreen4"
        Me.VideoScreen4.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen4.TabIndex = 1665
        Me.VideoScreen4.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen4, "View Video on Pop Out Picture Frame 12." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & _
        "er el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 12.")
        Me.VideoScreen4.UseVisualStyleBackColor = False
        '
        'VideoScreen3
        '
        Me.VideoScreen3.AutoSize = True
        Me.VideoScreen3.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen3.FlatAppearance.BorderSize = 0
        Me.VideoScreen3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen3.Location = New System.Drawing.Point(811, 241)
        Me.VideoScreen3.Name = "VideoScreen3"
        Me.VideoScreen3.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen3.TabIndex = 1664
        Me.VideoScreen3.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen3, "View Video on Pop Out Picture Frame 11." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & _
        "er el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 11.")
        Me.VideoScreen3.UseVisualStyleBackColor = False
        '
        'VideoScreen2
        '
        Me.VideoScreen2.AutoSize = True
        Me.VideoScreen2.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen2.FlatAppearance.BorderSize = 0
        Me.VideoScreen2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen2.Location = New System.Drawing.Point(811, 188)
        Me.VideoScreen2.Name = "VideoScreen2"
        Me.VideoScreen2.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen2.TabIndex = 1663
        Me.VideoScreen2.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen2, "View Video on Pop Out Picture Frame 10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & _
        "er el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 10.")
        Me.VideoScreen2.UseVisualStyleBackColor = False
        '
        'VideoScreen1
        '
        Me.VideoScreen1.AutoSize = True
        Me.VideoScreen1.BackColor = System.Drawing.Color.Silver
        Me.VideoScreen1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoScreen1.FlatAppearance.BorderSize = 0
        Me.VideoScreen1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VideoScreen1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoScreen1.Location = New System.Drawing.Point(811, 136)
        Me.VideoScreen1.Name = "VideoScreen1"
        Me.VideoScreen1.Size = New System.Drawing.Size(41, 24)
        Me.VideoScreen1.TabIndex = 1662
        Me.VideoScreen1.Text = "View" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video"
        Me.ToolTip1.SetToolTip(Me.VideoScreen1, "View Video on Pop Out Picture Frame 9." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ve" & _
        "r el Video en la Pantalla de la Fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saltante 9.")
        Me.VideoScreen1.UseVisualStyleBackColor = False
        '
        'PauseSound8
        '
        Me.PauseSound8.AutoSize = True
        Me.PauseSound8.BackColor = System.Drawing.Color.Silver
        Me.PauseSound8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound8.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound8.ForeColor = System.Drawing.Color.Black
        Me.PauseSound8.Location = New System.Drawing.Point(563, 506)
        Me.PauseSound8.Name = "PauseSound8"
        Me.PauseSound8.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound8.TabIndex = 1659
        Me.PauseSound8.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound8, "Pausar.")
        Me.PauseSound8.UseVisualStyleBackColor = False
        '
        'PauseSound7
        '
        Me.PauseSound7.AutoSize = True
        Me.PauseSound7.BackColor = System.Drawing.Color.Silver
        Me.PauseSound7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound7.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound7.ForeColor = System.Drawing.Color.Black
        Me.PauseSound7.Location = New System.Drawing.Point(563, 453)
        Me.PauseSound7.Name = "PauseSound7"
        Me.PauseSound7.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound7.TabIndex = 1658
        Me.PauseSound7.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound7, "Pausar.")
        Me.PauseSound7.UseVisualStyleBackColor = False
        '
        'PauseSound5
        '
        Me.PauseSound5.AutoSize = True
        Me.PauseSound5.BackColor = System.Drawing.Color.Silver
        Me.PauseSound5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound5.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound5.ForeColor = System.Drawing.Color.Black
        Me.PauseSound5.Location = New System.Drawing.Point(563, 349)
        Me.PauseSound5.Name = "PauseSound5"
        Me.PauseSound5.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound5.TabIndex = 1657
        Me.PauseSound5.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound5, "Pausar.")
        Me.PauseSound5.UseVisualStyleBackColor = False
        '
        'PauseSound4
        '
        Me.PauseSound4.AutoSize = True
        Me.PauseSound4.BackColor = System.Drawing.Color.Silver
        Me.PauseSound4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound4.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound4.ForeColor = System.Drawing.Color.Black
        Me.PauseSound4.Location = New System.Drawing.Point(563, 297)
        Me.PauseSound4.Name = "PauseSound4"
        Me.PauseSound4.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound4.TabIndex = 1656
        Me.PauseSound4.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound4, "Pausar.")
        Me.PauseSound4.UseVisualStyleBackColor = False
        '
        'PauseSound3
        '
        Me.PauseSound3.AutoSize = True
        Me.PauseSound3.BackColor = System.Drawing.Color.Silver
        Me.PauseSound3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound3.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound3.ForeColor = System.Drawing.Color.Black
        Me.PauseSound3.Location = New System.Drawing.Point(563, 245)
        Me.PauseSound3.Name = "PauseSound3"
        Me.PauseSound3.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound3.TabIndex = 1655
        Me.PauseSound3.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound3, "Pausar.")
        Me.PauseSound3.UseVisualStyleBackColor = False
        '
        'PauseSound2
        '
        Me.PauseSound2.AutoSize = True
        Me.PauseSound2.BackColor = System.Drawing.Color.Silver
        Me.PauseSound2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound2.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound2.ForeColor = System.Drawing.Color.Black
        Me.PauseSound2.Location = New System.Drawing.Point(563, 193)
        Me.PauseSound2.Name = "PauseSound2"
        Me.PauseSound2.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound2.TabIndex = 1654
        Me.PauseSound2.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound2, "Pausar.")
        Me.PauseSound2.UseVisualStyleBackColor = False
        '
        'PauseSound6
        '
        Me.PauseSound6.AutoSize = True
        Me.PauseSound6.BackColor = System.Drawing.Color.Silver
        Me.PauseSound6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound6.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound6.ForeColor = System.Drawing.Color.Black
        Me.PauseSound6.Location = New System.Drawing.Point(563, 402)
        Me.PauseSound6.Name = "PauseSound6"
        Me.PauseSound6.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound6.TabIndex = 1653
        Me.PauseSound6.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound6, "Pausar.")
        Me.PauseSound6.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat8
        '
        Me.RecSoundRepeat8.AutoSize = True
        Me.RecSoundRepeat8.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat8.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat8.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat8.Location = New System.Drawing.Point(614, 506)
        Me.RecSoundRepeat8.Name = "RecSoundRepeat8"
        Me.RecSoundRepeat8.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat8.TabIndex = 1652
        Me.RecSoundRepeat8.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat8, "Repetir Selecciones.")
        Me.RecSoundRepeat8.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat7
        '
        Me.RecSoundRepeat7.AutoSize = True
        Me.RecSoundRepeat7.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat7.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat7.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat7.Location = New System.Drawing.Point(614, 453)
        Me.RecSoundRepeat7.Name = "RecSoundRepeat7"
        Me.RecSoundRepeat7.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat7.TabIndex = 1651
        Me.RecSoundRepeat7.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat7, "Repetir Selecciones.")
        Me.RecSoundRepeat7.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat6
        '
        Me.RecSoundRepeat6.AutoSize = True
        Me.RecSoundRepeat6.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat6.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat6.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat6.Location = New System.Drawing.Point(614, 402)
        Me.RecSoundRepeat6.Name = "RecSoundRepeat6"
        Me.RecSoundRepeat6.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat6.TabIndex = 1650
        Me.RecSoundRepeat6.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat6, "Repetir Selecciones.")
        Me.RecSoundRepeat6.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat5
        '
        Me.RecSoundRepeat5.AutoSize = True
        Me.RecSoundRepeat5.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat5.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat5.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat5.Location = New System.Drawing.Point(614, 349)
        Me.RecSoundRepeat5.Name = "RecSoundRepeat5"
        Me.RecSoundRepeat5.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat5.TabIndex = 1649
        Me.RecSoundRepeat5.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat5, "Repetir Selecciones.")
        Me.RecSoundRepeat5.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat4
        '
        Me.RecSoundRepeat4.AutoSize = True
        Me.RecSoundRepeat4.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat4.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat4.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat4.Location = New System.Drawing.Point(614, 297)
        Me.RecSoundRepeat4.Name = "RecSoundRepeat4"
        Me.RecSoundRepeat4.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat4.TabIndex = 1648
        Me.RecSoundRepeat4.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat4, "Repetir Selecciones.")
        Me.RecSoundRepeat4.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat3
        '
        Me.RecSoundRepeat3.AutoSize = True
        Me.RecSoundRepeat3.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat3.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat3.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat3.Location = New System.Drawing.Point(614, 245)
        Me.RecSoundRepeat3.Name = "RecSoundRepeat3"
        Me.RecSoundRepeat3.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat3.TabIndex = 1647
        Me.RecSoundRepeat3.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat3, "Repetir Selecciones.")
        Me.RecSoundRepeat3.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat2
        '
        Me.RecSoundRepeat2.AutoSize = True
        Me.RecSoundRepeat2.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat2.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat2.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat2.Location = New System.Drawing.Point(614, 193)
        Me.RecSoundRepeat2.Name = "RecSoundRepeat2"
        Me.RecSoundRepeat2.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat2.TabIndex = 1646
        Me.RecSoundRepeat2.Text = "Repeat"
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat2, "Repetir Selecciones.")
        Me.RecSoundRepeat2.UseVisualStyleBackColor = False
        '
        'PauseSound1
        '
        Me.PauseSound1.AutoSize = True
        Me.PauseSound1.BackColor = System.Drawing.Color.Silver
        Me.PauseSound1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PauseSound1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseSound1.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.PauseSound1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PauseSound1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseSound1.ForeColor = System.Drawing.Color.Black
        Me.PauseSound1.Location = New System.Drawing.Point(565, 141)
        Me.PauseSound1.Name = "PauseSound1"
        Me.PauseSound1.Size = New System.Drawing.Size(41, 14)
        Me.PauseSound1.TabIndex = 1645
        Me.PauseSound1.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.PauseSound1, "Pausar.")
        Me.PauseSound1.UseVisualStyleBackColor = False
        '
        'RecSoundRepeat1
        '
        Me.RecSoundRepeat1.AutoSize = True
        Me.RecSoundRepeat1.BackColor = System.Drawing.Color.Silver
        Me.RecSoundRepeat1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecSoundRepeat1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RecSoundRepeat1.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.RecSoundRepeat1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RecSoundRepeat1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSoundRepeat1.ForeColor = System.Drawing.Color.Black
        Me.RecSoundRepeat1.Location = New System.Drawing.Point(614, 141)
        Me.RecSoundRepeat1.Name = "RecSoundRepeat1"
        Me.RecSoundRepeat1.Size = New System.Drawing.Size(45, 14)
        Me.RecSoundRepeat1.TabIndex = 1644
        Me.RecSoundRepeat1.Text = "Repeat"
        Me.ToolTip2.SetToolTip(Me.RecSoundRepeat1, "Repetir Selecciones.")
        Me.RecSoundRepeat1.UseVisualStyleBackColor = False
        '
        'CSPanelClosebtn
        '
        Me.CSPanelClosebtn.BackColor = System.Drawing.Color.Black
        Me.CSPanelClosebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CSPanelClosebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSPanelClosebtn.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CSPanelClosebtn.Location = New System.Drawing.Point(423, 566)
        Me.CSPanelClosebtn.Name = "CSPanelClosebtn"
        Me.CSPanelClosebtn.Size = New System.Drawing.Size(16, 16)
        Me.CSPanelClosebtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CSPanelClosebtn.TabIndex = 1643
        Me.CSPanelClosebtn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CSPanelClosebtn, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar menú.")
        '
        'SelQty8
        '
        Me.SelQty8.AutoSize = True
        Me.SelQty8.BackColor = System.Drawing.Color.Silver
        Me.SelQty8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty8.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty8.ForeColor = System.Drawing.Color.Black
        Me.SelQty8.Location = New System.Drawing.Point(520, 504)
        Me.SelQty8.Name = "SelQty8"
        Me.SelQty8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty8.Size = New System.Drawing.Size(0, 10)
        Me.SelQty8.TabIndex = 1642
        Me.SelQty8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty7
        '
        Me.SelQty7.AutoSize = True
        Me.SelQty7.BackColor = System.Drawing.Color.Silver
        Me.SelQty7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty7.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty7.ForeColor = System.Drawing.Color.Black
        Me.SelQty7.Location = New System.Drawing.Point(520, 454)
        Me.SelQty7.Name = "SelQty7"
        Me.SelQty7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty7.Size = New System.Drawing.Size(0, 10)
        Me.SelQty7.TabIndex = 1641
        Me.SelQty7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty6
        '
        Me.SelQty6.AutoSize = True
        Me.SelQty6.BackColor = System.Drawing.Color.Silver
        Me.SelQty6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty6.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty6.ForeColor = System.Drawing.Color.Black
        Me.SelQty6.Location = New System.Drawing.Point(520, 402)
        Me.SelQty6.Name = "SelQty6"
        Me.SelQty6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty6.Size = New System.Drawing.Size(0, 10)
        Me.SelQty6.TabIndex = 1640
        Me.SelQty6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty5
        '
        Me.SelQty5.AutoSize = True
        Me.SelQty5.BackColor = System.Drawing.Color.Silver
        Me.SelQty5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty5.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty5.ForeColor = System.Drawing.Color.Black
        Me.SelQty5.Location = New System.Drawing.Point(520, 351)
        Me.SelQty5.Name = "SelQty5"
        Me.SelQty5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty5.Size = New System.Drawing.Size(0, 10)
        Me.SelQty5.TabIndex = 1639
        Me.SelQty5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty4
        '
        Me.SelQty4.AutoSize = True
        Me.SelQty4.BackColor = System.Drawing.Color.Silver
        Me.SelQty4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty4.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty4.ForeColor = System.Drawing.Color.Black
        Me.SelQty4.Location = New System.Drawing.Point(520, 299)
        Me.SelQty4.Name = "SelQty4"
        Me.SelQty4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty4.Size = New System.Drawing.Size(0, 10)
        Me.SelQty4.TabIndex = 1638
        Me.SelQty4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty3
        '
        Me.SelQty3.AutoSize = True
        Me.SelQty3.BackColor = System.Drawing.Color.Silver
        Me.SelQty3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty3.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty3.ForeColor = System.Drawing.Color.Black
        Me.SelQty3.Location = New System.Drawing.Point(520, 246)
        Me.SelQty3.Name = "SelQty3"
        Me.SelQty3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty3.Size = New System.Drawing.Size(0, 10)
        Me.SelQty3.TabIndex = 1637
        Me.SelQty3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty2
        '
        Me.SelQty2.AutoSize = True
        Me.SelQty2.BackColor = System.Drawing.Color.Silver
        Me.SelQty2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty2.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty2.ForeColor = System.Drawing.Color.Black
        Me.SelQty2.Location = New System.Drawing.Point(520, 195)
        Me.SelQty2.Name = "SelQty2"
        Me.SelQty2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty2.Size = New System.Drawing.Size(0, 10)
        Me.SelQty2.TabIndex = 1636
        Me.SelQty2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelQty1
        '
        Me.SelQty1.AutoSize = True
        Me.SelQty1.BackColor = System.Drawing.Color.Silver
        Me.SelQty1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelQty1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelQty1.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelQty1.ForeColor = System.Drawing.Color.Black
        Me.SelQty1.Location = New System.Drawing.Point(520, 143)
        Me.SelQty1.Name = "SelQty1"
        Me.SelQty1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelQty1.Size = New System.Drawing.Size(0, 10)
        Me.SelQty1.TabIndex = 1635
        Me.SelQty1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SoundMediaTrackBar8
        '
        Me.SoundMediaTrackBar8.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar8.Location = New System.Drawing.Point(664, 495)
        Me.SoundMediaTrackBar8.Maximum = 100
        Me.SoundMediaTrackBar8.Name = "SoundMediaTrackBar8"
        Me.SoundMediaTrackBar8.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar8.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar8.TabIndex = 1633
        Me.SoundMediaTrackBar8.Tag = ""
        Me.SoundMediaTrackBar8.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar8, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar7
        '
        Me.SoundMediaTrackBar7.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar7.Location = New System.Drawing.Point(664, 443)
        Me.SoundMediaTrackBar7.Maximum = 100
        Me.SoundMediaTrackBar7.Name = "SoundMediaTrackBar7"
        Me.SoundMediaTrackBar7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar7.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar7.TabIndex = 1632
        Me.SoundMediaTrackBar7.Tag = ""
        Me.SoundMediaTrackBar7.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar7, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar6
        '
        Me.SoundMediaTrackBar6.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar6.Location = New System.Drawing.Point(664, 391)
        Me.SoundMediaTrackBar6.Maximum = 100
        Me.SoundMediaTrackBar6.Name = "SoundMediaTrackBar6"
        Me.SoundMediaTrackBar6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar6.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar6.TabIndex = 1631
        Me.SoundMediaTrackBar6.Tag = ""
        Me.SoundMediaTrackBar6.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar6, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar5
        '
        Me.SoundMediaTrackBar5.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar5.Location = New System.Drawing.Point(664, 339)
        Me.SoundMediaTrackBar5.Maximum = 100
        Me.SoundMediaTrackBar5.Name = "SoundMediaTrackBar5"
        Me.SoundMediaTrackBar5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar5.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar5.TabIndex = 1630
        Me.SoundMediaTrackBar5.Tag = ""
        Me.SoundMediaTrackBar5.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar5, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar4
        '
        Me.SoundMediaTrackBar4.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar4.Location = New System.Drawing.Point(664, 288)
        Me.SoundMediaTrackBar4.Maximum = 100
        Me.SoundMediaTrackBar4.Name = "SoundMediaTrackBar4"
        Me.SoundMediaTrackBar4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar4.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar4.TabIndex = 1629
        Me.SoundMediaTrackBar4.Tag = ""
        Me.SoundMediaTrackBar4.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar4, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar3
        '
        Me.SoundMediaTrackBar3.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar3.Location = New System.Drawing.Point(664, 236)
        Me.SoundMediaTrackBar3.Maximum = 100
        Me.SoundMediaTrackBar3.Name = "SoundMediaTrackBar3"
        Me.SoundMediaTrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar3.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar3.TabIndex = 1628
        Me.SoundMediaTrackBar3.Tag = ""
        Me.SoundMediaTrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar3, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar2
        '
        Me.SoundMediaTrackBar2.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar2.Location = New System.Drawing.Point(664, 183)
        Me.SoundMediaTrackBar2.Maximum = 100
        Me.SoundMediaTrackBar2.Name = "SoundMediaTrackBar2"
        Me.SoundMediaTrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar2.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar2.TabIndex = 1627
        Me.SoundMediaTrackBar2.Tag = ""
        Me.SoundMediaTrackBar2.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar2, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaTrackBar1
        '
        Me.SoundMediaTrackBar1.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaTrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SoundMediaTrackBar1.Location = New System.Drawing.Point(664, 131)
        Me.SoundMediaTrackBar1.Maximum = 100
        Me.SoundMediaTrackBar1.Name = "SoundMediaTrackBar1"
        Me.SoundMediaTrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SoundMediaTrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SoundMediaTrackBar1.Size = New System.Drawing.Size(45, 33)
        Me.SoundMediaTrackBar1.TabIndex = 1424
        Me.SoundMediaTrackBar1.Tag = ""
        Me.SoundMediaTrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip2.SetToolTip(Me.SoundMediaTrackBar1, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        '
        'SoundMediaAdd8
        '
        Me.SoundMediaAdd8.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd8.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd8.Location = New System.Drawing.Point(713, 498)
        Me.SoundMediaAdd8.Name = "SoundMediaAdd8"
        Me.SoundMediaAdd8.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd8.TabIndex = 1626
        Me.SoundMediaAdd8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd8, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd7
        '
        Me.SoundMediaAdd7.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd7.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd7.Location = New System.Drawing.Point(713, 446)
        Me.SoundMediaAdd7.Name = "SoundMediaAdd7"
        Me.SoundMediaAdd7.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd7.TabIndex = 1625
        Me.SoundMediaAdd7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd7, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd6
        '
        Me.SoundMediaAdd6.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd6.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd6.Location = New System.Drawing.Point(713, 394)
        Me.SoundMediaAdd6.Name = "SoundMediaAdd6"
        Me.SoundMediaAdd6.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd6.TabIndex = 1624
        Me.SoundMediaAdd6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd6, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd5
        '
        Me.SoundMediaAdd5.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd5.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd5.Location = New System.Drawing.Point(713, 342)
        Me.SoundMediaAdd5.Name = "SoundMediaAdd5"
        Me.SoundMediaAdd5.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd5.TabIndex = 1623
        Me.SoundMediaAdd5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd5, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd4
        '
        Me.SoundMediaAdd4.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd4.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd4.Location = New System.Drawing.Point(713, 291)
        Me.SoundMediaAdd4.Name = "SoundMediaAdd4"
        Me.SoundMediaAdd4.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd4.TabIndex = 1622
        Me.SoundMediaAdd4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd4, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd3
        '
        Me.SoundMediaAdd3.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd3.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd3.Location = New System.Drawing.Point(713, 241)
        Me.SoundMediaAdd3.Name = "SoundMediaAdd3"
        Me.SoundMediaAdd3.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd3.TabIndex = 1621
        Me.SoundMediaAdd3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd3, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd2
        '
        Me.SoundMediaAdd2.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd2.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd2.Location = New System.Drawing.Point(713, 188)
        Me.SoundMediaAdd2.Name = "SoundMediaAdd2"
        Me.SoundMediaAdd2.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd2.TabIndex = 1620
        Me.SoundMediaAdd2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd2, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaAdd1
        '
        Me.SoundMediaAdd1.BackColor = System.Drawing.Color.Black
        Me.SoundMediaAdd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaAdd1.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SoundMediaAdd1.Location = New System.Drawing.Point(713, 136)
        Me.SoundMediaAdd1.Name = "SoundMediaAdd1"
        Me.SoundMediaAdd1.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaAdd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaAdd1.TabIndex = 1619
        Me.SoundMediaAdd1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaAdd1, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones.")
        '
        'SoundMediaSubtr8
        '
        Me.SoundMediaSubtr8.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr8.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr8.Location = New System.Drawing.Point(733, 506)
        Me.SoundMediaSubtr8.Name = "SoundMediaSubtr8"
        Me.SoundMediaSubtr8.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr8.TabIndex = 1618
        Me.SoundMediaSubtr8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr8, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr7
        '
        Me.SoundMediaSubtr7.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr7.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr7.Location = New System.Drawing.Point(733, 454)
        Me.SoundMediaSubtr7.Name = "SoundMediaSubtr7"
        Me.SoundMediaSubtr7.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr7.TabIndex = 1617
        Me.SoundMediaSubtr7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr7, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr6
        '
        Me.SoundMediaSubtr6.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr6.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr6.Location = New System.Drawing.Point(733, 402)
        Me.SoundMediaSubtr6.Name = "SoundMediaSubtr6"
        Me.SoundMediaSubtr6.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr6.TabIndex = 1616
        Me.SoundMediaSubtr6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr6, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr5
        '
        Me.SoundMediaSubtr5.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr5.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr5.Location = New System.Drawing.Point(733, 349)
        Me.SoundMediaSubtr5.Name = "SoundMediaSubtr5"
        Me.SoundMediaSubtr5.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr5.TabIndex = 1615
        Me.SoundMediaSubtr5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr5, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr4
        '
        Me.SoundMediaSubtr4.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr4.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr4.Location = New System.Drawing.Point(733, 299)
        Me.SoundMediaSubtr4.Name = "SoundMediaSubtr4"
        Me.SoundMediaSubtr4.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr4.TabIndex = 1614
        Me.SoundMediaSubtr4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr4, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr3
        '
        Me.SoundMediaSubtr3.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr3.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr3.Location = New System.Drawing.Point(733, 248)
        Me.SoundMediaSubtr3.Name = "SoundMediaSubtr3"
        Me.SoundMediaSubtr3.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr3.TabIndex = 1613
        Me.SoundMediaSubtr3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr3, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr2
        '
        Me.SoundMediaSubtr2.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr2.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr2.Location = New System.Drawing.Point(733, 195)
        Me.SoundMediaSubtr2.Name = "SoundMediaSubtr2"
        Me.SoundMediaSubtr2.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr2.TabIndex = 1612
        Me.SoundMediaSubtr2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr2, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaSubtr1
        '
        Me.SoundMediaSubtr1.BackColor = System.Drawing.Color.Black
        Me.SoundMediaSubtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaSubtr1.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.SoundMediaSubtr1.Location = New System.Drawing.Point(733, 143)
        Me.SoundMediaSubtr1.Name = "SoundMediaSubtr1"
        Me.SoundMediaSubtr1.Size = New System.Drawing.Size(17, 17)
        Me.SoundMediaSubtr1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaSubtr1.TabIndex = 1611
        Me.SoundMediaSubtr1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaSubtr1, "Eliminate Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar Selección.")
        '
        'CreateListBox8
        '
        Me.CreateListBox8.AccessibleDescription = ""
        Me.CreateListBox8.AllowDrop = True
        Me.CreateListBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox8.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox8.ForeColor = System.Drawing.Color.White
        Me.CreateListBox8.FormattingEnabled = True
        Me.CreateListBox8.Location = New System.Drawing.Point(-430, 490)
        Me.CreateListBox8.Name = "CreateListBox8"
        Me.CreateListBox8.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox8.TabIndex = 1593
        Me.ToolTip2.SetToolTip(Me.CreateListBox8, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop8
        '
        Me.SoundMediaStop8.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop8.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.SoundMediaStop8.Location = New System.Drawing.Point(754, 498)
        Me.SoundMediaStop8.Name = "SoundMediaStop8"
        Me.SoundMediaStop8.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop8.TabIndex = 1596
        Me.SoundMediaStop8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop8, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay8
        '
        Me.SoundMediaPlay8.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay8.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.SoundMediaPlay8.Location = New System.Drawing.Point(781, 498)
        Me.SoundMediaPlay8.Name = "SoundMediaPlay8"
        Me.SoundMediaPlay8.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay8.TabIndex = 1595
        Me.SoundMediaPlay8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay8, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox7
        '
        Me.CreateListBox7.AccessibleDescription = ""
        Me.CreateListBox7.AllowDrop = True
        Me.CreateListBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox7.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox7.ForeColor = System.Drawing.Color.White
        Me.CreateListBox7.FormattingEnabled = True
        Me.CreateListBox7.Location = New System.Drawing.Point(-430, 438)
        Me.CreateListBox7.Name = "CreateListBox7"
        Me.CreateListBox7.Size = New System.Drawing.Size(512, 43)
        Me.CreateListBox7.TabIndex = 1589
        Me.ToolTip2.SetToolTip(Me.CreateListBox7, "Enter Sound Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Sonido Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SoundMediaStop7
        '
        Me.SoundMediaStop7.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaStop7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaStop7.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.SoundMediaStop7.Location = New System.Drawing.Point(754, 447)
        Me.SoundMediaStop7.Name = "SoundMediaStop7"
        Me.SoundMediaStop7.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaStop7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaStop7.TabIndex = 1592
        Me.SoundMediaStop7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaStop7, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener.")
        '
        'SoundMediaPlay7
        '
        Me.SoundMediaPlay7.BackColor = System.Drawing.Color.Silver
        Me.SoundMediaPlay7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundMediaPlay7.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.SoundMediaPlay7.Location = New System.Drawing.Point(781, 447)
        Me.SoundMediaPlay7.Name = "SoundMediaPlay7"
        Me.SoundMediaPlay7.Size = New System.Drawing.Size(24, 24)
        Me.SoundMediaPlay7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SoundMediaPlay7.TabIndex = 1591
        Me.SoundMediaPlay7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SoundMediaPlay7, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CreateListBox6
        '
        Me.CreateListBox6.AccessibleDescription = ""
        Me.CreateListBox6.AllowDrop = True
        Me.CreateListBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreateListBox6.BackColor = System.Drawing.Color.LightSlateGray
        Me.CreateListBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateListBox6.ForeColor = System.Drawing.Color.White
        Me.CreateListBox6.FormattingEnabled = True
        Me.CreateListBox6.Location = New System.Drawing.Point(-430, 386)
        Me.CreateListBox6.Name = "CreateListBox6"

    End Sub

End Class
