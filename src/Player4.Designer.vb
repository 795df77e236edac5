<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player4
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RaiseVolumeTimer = New System.Windows.Forms.Button()
        Me.LowerVolumeTimer = New System.Windows.Forms.Button()
        Me.MainRepeat = New System.Windows.Forms.PictureBox()
        Me.MainUnRepeater = New System.Windows.Forms.PictureBox()
        Me.MainPlay = New System.Windows.Forms.PictureBox()
        Me.MainUnpause = New System.Windows.Forms.PictureBox()
        Me.MainAddSel = New System.Windows.Forms.PictureBox()
        Me.LabelOpacity = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MainStop = New System.Windows.Forms.PictureBox()
        Me.MainPause = New System.Windows.Forms.PictureBox()
        Me.RaiseVolume = New System.Windows.Forms.Button()
        Me.LowerVolume = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.MainTrackBar = New System.Windows.Forms.TrackBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StopCollagebtn = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.MainRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainUnRepeater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainUnpause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainAddSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'RaiseVolumeTimer
        '
        Me.RaiseVolumeTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RaiseVolumeTimer.BackColor = System.Drawing.Color.Silver
        Me.RaiseVolumeTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaiseVolumeTimer.FlatAppearance.BorderSize = 0
        Me.RaiseVolumeTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaiseVolumeTimer.Image = My.Resources.Resources.bullet_add_2
        Me.RaiseVolumeTimer.Location = New System.Drawing.Point(233, 64)
        Me.RaiseVolumeTimer.Name = "RaiseVolumeTimer"
        Me.RaiseVolumeTimer.Size = New System.Drawing.Size(8, 8)
        Me.RaiseVolumeTimer.TabIndex = 1929
        Me.ToolTip1.SetToolTip(Me.RaiseVolumeTimer, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar Volumen Automáticamente.")
        Me.RaiseVolumeTimer.UseVisualStyleBackColor = False
        '
        'LowerVolumeTimer
        '
        Me.LowerVolumeTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LowerVolumeTimer.BackColor = System.Drawing.Color.Silver
        Me.LowerVolumeTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LowerVolumeTimer.FlatAppearance.BorderSize = 0
        Me.LowerVolumeTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LowerVolumeTimer.Image = My.Resources.Resources.bullet_add_1
        Me.LowerVolumeTimer.Location = New System.Drawing.Point(44, 63)
        Me.LowerVolumeTimer.Name = "LowerVolumeTimer"
        Me.LowerVolumeTimer.Size = New System.Drawing.Size(8, 8)
        Me.LowerVolumeTimer.TabIndex = 1928
        Me.ToolTip1.SetToolTip(Me.LowerVolumeTimer, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar Volumen Automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LowerVolumeTimer.UseVisualStyleBackColor = False
        '
        'MainRepeat
        '
        Me.MainRepeat.BackColor = System.Drawing.Color.Gainsboro
        Me.MainRepeat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainRepeat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainRepeat.Image = My.Resources.Resources._003421_Repeat
        Me.MainRepeat.Location = New System.Drawing.Point(54, 9)
        Me.MainRepeat.Name = "MainRepeat"
        Me.MainRepeat.Size = New System.Drawing.Size(40, 40)
        Me.MainRepeat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainRepeat.TabIndex = 1921
        Me.MainRepeat.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainRepeat, "Repeat Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MainUnRepeater
        '
        Me.MainUnRepeater.BackColor = System.Drawing.Color.Gainsboro
        Me.MainUnRepeater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainUnRepeater.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainUnRepeater.Image = My.Resources.Resources.sil003422_UnDoRepeat
        Me.MainUnRepeater.Location = New System.Drawing.Point(54, 9)
        Me.MainUnRepeater.Name = "MainUnRepeater"
        Me.MainUnRepeater.Size = New System.Drawing.Size(40, 40)
        Me.MainUnRepeater.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainUnRepeater.TabIndex = 1927
        Me.MainUnRepeater.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainUnRepeater, "Stop Repeat Action." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener la Acción de Repetir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainUnRepeater.Visible = False
        '
        'MainPlay
        '
        Me.MainPlay.BackColor = System.Drawing.Color.Gainsboro
        Me.MainPlay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPlay.Image = My.Resources.Resources.Sil003402
        Me.MainPlay.Location = New System.Drawing.Point(192, 9)
        Me.MainPlay.Name = "MainPlay"
        Me.MainPlay.Size = New System.Drawing.Size(40, 40)
        Me.MainPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPlay.TabIndex = 1916
        Me.MainPlay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPlay, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha.")
        '
        'MainUnpause
        '
        Me.MainUnpause.BackColor = System.Drawing.Color.Gainsboro
        Me.MainUnpause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainUnpause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainUnpause.Image = My.Resources.Resources.sil003407
        Me.MainUnpause.Location = New System.Drawing.Point(192, 9)
        Me.MainUnpause.Name = "MainUnpause"
        Me.MainUnpause.Size = New System.Drawing.Size(40, 40)
        Me.MainUnpause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainUnpause.TabIndex = 1926
        Me.MainUnpause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainUnpause, "Resume Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha Nuevamente.")
        Me.MainUnpause.Visible = False
        '
        'MainAddSel
        '
        Me.MainAddSel.BackColor = System.Drawing.Color.Gainsboro
        Me.MainAddSel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainAddSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainAddSel.Image = My.Resources.Resources._003447_AddSel
        Me.MainAddSel.Location = New System.Drawing.Point(8, 9)
        Me.MainAddSel.Name = "MainAddSel"
        Me.MainAddSel.Size = New System.Drawing.Size(40, 40)
        Me.MainAddSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainAddSel.TabIndex = 1922
        Me.MainAddSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainAddSel, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciónes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelOpacity
        '
        Me.LabelOpacity.AutoSize = True
        Me.LabelOpacity.BackColor = System.Drawing.Color.Silver
        Me.LabelOpacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOpacity.ForeColor = System.Drawing.Color.White
        Me.LabelOpacity.Location = New System.Drawing.Point(137, 64)
        Me.LabelOpacity.Name = "LabelOpacity"
        Me.LabelOpacity.Size = New System.Drawing.Size(18, 9)
        Me.LabelOpacity.TabIndex = 1924
        Me.LabelOpacity.Text = "0 %"
        Me.ToolTip1.SetToolTip(Me.LabelOpacity, "Shadow Percent." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Porciento de Sombra.")
        Me.LabelOpacity.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.sil003406
        Me.PictureBox4.Location = New System.Drawing.Point(238, 9)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1920
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siguiente Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.sil003405
        Me.PictureBox3.Location = New System.Drawing.Point(100, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1919
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Previa.")
        '
        'MainStop
        '
        Me.MainStop.BackColor = System.Drawing.Color.Gainsboro
        Me.MainStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainStop.Image = My.Resources.Resources.sil003408
        Me.MainStop.Location = New System.Drawing.Point(146, 9)
        Me.MainStop.Name = "MainStop"
        Me.MainStop.Size = New System.Drawing.Size(40, 40)
        Me.MainStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainStop.TabIndex = 1918
        Me.MainStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainStop, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MainPause
        '
        Me.MainPause.BackColor = System.Drawing.Color.Gainsboro
        Me.MainPause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPause.Image = My.Resources.Resources.sil003407
        Me.MainPause.Location = New System.Drawing.Point(192, 9)
        Me.MainPause.Name = "MainPause"
        Me.MainPause.Size = New System.Drawing.Size(40, 40)
        Me.MainPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPause.TabIndex = 1917
        Me.MainPause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPause, "Pause." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Pausa.")
        Me.MainPause.Visible = False
        '
        'RaiseVolume
        '
        Me.RaiseVolume.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RaiseVolume.BackColor = System.Drawing.Color.Silver
        Me.RaiseVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaiseVolume.FlatAppearance.BorderSize = 0
        Me.RaiseVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaiseVolume.Image = My.Resources.Resources.application_get
        Me.RaiseVolume.Location = New System.Drawing.Point(247, 58)
        Me.RaiseVolume.Name = "RaiseVolume"
        Me.RaiseVolume.Size = New System.Drawing.Size(18, 18)
        Me.RaiseVolume.TabIndex = 1915
        Me.ToolTip1.SetToolTip(Me.RaiseVolume, "Hide Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar las Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RaiseVolume.UseVisualStyleBackColor = False
        '
        'LowerVolume
        '
        Me.LowerVolume.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LowerVolume.BackColor = System.Drawing.Color.Silver
        Me.LowerVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LowerVolume.FlatAppearance.BorderSize = 0
        Me.LowerVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LowerVolume.Image = My.Resources.Resources.application_put
        Me.LowerVolume.Location = New System.Drawing.Point(21, 58)
        Me.LowerVolume.Name = "LowerVolume"
        Me.LowerVolume.Size = New System.Drawing.Size(18, 18)
        Me.LowerVolume.TabIndex = 1914
        Me.ToolTip1.SetToolTip(Me.LowerVolume, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        Me.LowerVolume.UseVisualStyleBackColor = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Silver
        Me.MesgFont.BackgroundImage = My.Resources.Resources.user_black_female
        Me.MesgFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgFont.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.MesgFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(2, 60)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(16, 16)
        Me.MesgFont.TabIndex = 1913
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear para Minimizar.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Silver
        Me.MesgColor.BackgroundImage = My.Resources.Resources.power_off
        Me.MesgColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgColor.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.MesgColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(271, 60)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(16, 16)
        Me.MesgColor.TabIndex = 1912
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Close Player Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Control del Reproductor.")
        Me.MesgColor.UseVisualStyleBackColor = False
        '
        'MainTrackBar
        '
        Me.MainTrackBar.BackColor = System.Drawing.Color.Silver
        Me.MainTrackBar.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainTrackBar.Location = New System.Drawing.Point(44, 58)
        Me.MainTrackBar.Maximum = 100
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainTrackBar.Size = New System.Drawing.Size(197, 45)
        Me.MainTrackBar.TabIndex = 1925
        Me.MainTrackBar.Tag = ""
        Me.MainTrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.MainTrackBar, "Shadow Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control de Sombra.")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'StopCollagebtn
        '
        Me.StopCollagebtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.StopCollagebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopCollagebtn.Cursor = System.Windows.Forms.Cursors.Cross
        Me.StopCollagebtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StopCollagebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.StopCollagebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.StopCollagebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopCollagebtn.Font = New System.Drawing.Font("Neuropol", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopCollagebtn.ForeColor = System.Drawing.Color.DarkRed
        Me.StopCollagebtn.Location = New System.Drawing.Point(1, 1)
        Me.StopCollagebtn.Name = "StopCollagebtn"
        Me.StopCollagebtn.Size = New System.Drawing.Size(287, 57)
        Me.StopCollagebtn.TabIndex = 1911
        Me.StopCollagebtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StopCollagebtn.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar1.Location = New System.Drawing.Point(44, 62)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1000
        Me.ProgressBar1.Maximum = 100000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(20, 2)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1923
        Me.ProgressBar1.Visible = False
        '
        'Player4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(289, 80)
        Me.Controls.Add(Me.RaiseVolumeTimer)
        Me.Controls.Add(Me.LowerVolumeTimer)
        Me.Controls.Add(Me.MainRepeat)
        Me.Controls.Add(Me.MainUnRepeater)
        Me.Controls.Add(Me.MainPlay)
        Me.Controls.Add(Me.MainUnpause)
        Me.Controls.Add(Me.MainAddSel)
        Me.Controls.Add(Me.LabelOpacity)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.MainStop)
        Me.Controls.Add(Me.MainPause)
        Me.Controls.Add(Me.RaiseVolume)
        Me.Controls.Add(Me.LowerVolume)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.StopCollagebtn)
        Me.Controls.Add(Me.MainTrackBar)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Player4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PLAYER 4"
        Me.ToolTip1.SetToolTip(Me, "Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CType(Me.MainRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainUnRepeater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainUnpause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainAddSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RaiseVolumeTimer As System.Windows.Forms.Button
    Friend WithEvents LowerVolumeTimer As System.Windows.Forms.Button
    Friend WithEvents MainRepeat As System.Windows.Forms.PictureBox
    Friend WithEvents MainUnRepeater As System.Windows.Forms.PictureBox
    Friend WithEvents MainPlay As System.Windows.Forms.PictureBox
    Friend WithEvents MainUnpause As System.Windows.Forms.PictureBox
    Friend WithEvents MainAddSel As System.Windows.Forms.PictureBox
    Friend WithEvents LabelOpacity As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MainStop As System.Windows.Forms.PictureBox
    Friend WithEvents MainPause As System.Windows.Forms.PictureBox
    Friend WithEvents RaiseVolume As System.Windows.Forms.Button
    Friend WithEvents LowerVolume As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents StopCollagebtn As System.Windows.Forms.Button
    Friend WithEvents MainTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
