Partial Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.RepeatVid4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatVid4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatVid4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatVid4.ForeColor = System.Drawing.Color.White
        Me.RepeatVid4.Location = New System.Drawing.Point(41, 12)
        Me.RepeatVid4.Name = "RepeatVid4"
        Me.RepeatVid4.Size = New System.Drawing.Size(29, 17)
        Me.RepeatVid4.TabIndex = 2096
        Me.RepeatVid4.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatVid4, "Repeat Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatVid4.UseVisualStyleBackColor = False
        '
        'VidPlay4
        '
        Me.VidPlay4.BackColor = System.Drawing.Color.Black
        Me.VidPlay4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPlay4.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.VidPlay4.Location = New System.Drawing.Point(94, 13)
        Me.VidPlay4.Name = "VidPlay4"
        Me.VidPlay4.Size = New System.Drawing.Size(16, 16)
        Me.VidPlay4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidPlay4.TabIndex = 2093
        Me.VidPlay4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidPlay4, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidStop4
        '
        Me.VidStop4.BackColor = System.Drawing.Color.Black
        Me.VidStop4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidStop4.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.VidStop4.Location = New System.Drawing.Point(75, 13)
        Me.VidStop4.Name = "VidStop4"
        Me.VidStop4.Size = New System.Drawing.Size(16, 16)
        Me.VidStop4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidStop4.TabIndex = 2094
        Me.VidStop4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidStop4, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar5
        '
        Me.TrackBar5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar5.Location = New System.Drawing.Point(150, 284)
        Me.TrackBar5.Maximum = 100
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar5.Size = New System.Drawing.Size(57, 45)
        Me.TrackBar5.TabIndex = 2104
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBar5, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TrackBar5.Visible = False
        '
        'VidMax5
        '
        Me.VidMax5.AutoSize = True
        Me.VidMax5.BackColor = System.Drawing.Color.Black
        Me.VidMax5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VidMax5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VidMax5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VidMax5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidMax5.ForeColor = System.Drawing.Color.White
        Me.VidMax5.Location = New System.Drawing.Point(151, 260)
        Me.VidMax5.Name = "VidMax5"
        Me.VidMax5.Size = New System.Drawing.Size(38, 17)
        Me.VidMax5.TabIndex = 2103
        Me.VidMax5.Text = "MV"
        Me.ToolTip1.SetToolTip(Me.VidMax5, "Maximize Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximinar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidMax5.UseVisualStyleBackColor = False
        Me.VidMax5.Visible = False
        '
        'RepeatVid5
        '
        Me.RepeatVid5.AutoSize = True
        Me.RepeatVid5.BackColor = System.Drawing.Color.Black
        Me.RepeatVid5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RepeatVid5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatVid5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatVid5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatVid5.ForeColor = System.Drawing.Color.White
        Me.RepeatVid5.Location = New System.Drawing.Point(195, 260)
        Me.RepeatVid5.Name = "RepeatVid5"
        Me.RepeatVid5.Size = New System.Drawing.Size(29, 17)
        Me.RepeatVid5.TabIndex = 2102
        Me.RepeatVid5.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatVid5, "Repeat Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatVid5.UseVisualStyleBackColor = False
        Me.RepeatVid5.Visible = False
        '
        'VidPlay5
        '
        Me.VidPlay5.BackColor = System.Drawing.Color.Black
        Me.VidPlay5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPlay5.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.VidPlay5.Location = New System.Drawing.Point(252, 261)
        Me.VidPlay5.Name = "VidPlay5"
        Me.VidPlay5.Size = New System.Drawing.Size(16, 16)
        Me.VidPlay5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidPlay5.TabIndex = 2099
        Me.VidPlay5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidPlay5, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidPlay5.Visible = False
        '
        'VidStop5
        '
        Me.VidStop5.BackColor = System.Drawing.Color.Black
        Me.VidStop5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidStop5.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.VidStop5.Location = New System.Drawing.Point(230, 260)
        Me.VidStop5.Name = "VidStop5"
        Me.VidStop5.Size = New System.Drawing.Size(16, 16)
        Me.VidStop5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidStop5.TabIndex = 2100
        Me.VidStop5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidStop5, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidStop5.Visible = False
        '
        'ViewVidScr
        '
        Me.ViewVidScr.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewVidScr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewVidScr.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.ViewVidScr.Location = New System.Drawing.Point(95, 36)
        Me.ViewVidScr.Name = "ViewVidScr"
        Me.ViewVidScr.Size = New System.Drawing.Size(13, 13)
        Me.ViewVidScr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewVidScr.TabIndex = 2073
        Me.ViewVidScr.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewVidScr, "View Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Pantalla de Video.")
        '
        'ViewVidScr2
        '
        Me.ViewVidScr2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewVidScr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewVidScr2.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr2.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.ViewVidScr2.Location = New System.Drawing.Point(95, 35)
        Me.ViewVidScr2.Name = "ViewVidScr2"
        Me.ViewVidScr2.Size = New System.Drawing.Size(13, 13)
        Me.ViewVidScr2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewVidScr2.TabIndex = 2105
        Me.ViewVidScr2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewVidScr2, "View Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Pantalla de Video.")
        '
        'ViewVidScr3
        '
        Me.ViewVidScr3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewVidScr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewVidScr3.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr3.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.ViewVidScr3.Location = New System.Drawing.Point(95, 35)
        Me.ViewVidScr3.Name = "ViewVidScr3"
        Me.ViewVidScr3.Size = New System.Drawing.Size(13, 13)
        Me.ViewVidScr3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewVidScr3.TabIndex = 2106
        Me.ViewVidScr3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewVidScr3, "View Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Pantalla de Video.")
        '
        'ViewVidScr4
        '
        Me.ViewVidScr4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewVidScr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewVidScr4.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr4.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.ViewVidScr4.Location = New System.Drawing.Point(95, 35)
        Me.ViewVidScr4.Name = "ViewVidScr4"
        Me.ViewVidScr4.Size = New System.Drawing.Size(13, 13)
        Me.ViewVidScr4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewVidScr4.TabIndex = 2107
        Me.ViewVidScr4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewVidScr4, "View Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Pantalla de Video.")
        '
        'ViewVidScr5
        '
        Me.ViewVidScr5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewVidScr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewVidScr5.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ViewVidScr5.Image = Global.PELNELIA.My.Resources.Resources.media
        Me.ViewVidScr5.Location = New System.Drawing.Point(244, 289)
        Me.ViewVidScr5.Name = "ViewVidScr5"
        Me.ViewVidScr5.Size = New System.Drawing.Size(13, 13)
        Me.ViewVidScr5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewVidScr5.TabIndex = 2108
        Me.ViewVidScr5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewVidScr5, "View Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Pantalla de Video.")
        Me.ViewVidScr5.Visible = False
        '
        'MultipleVideoView
        '
        Me.MultipleVideoView.AutoSize = True
        Me.MultipleVideoView.ForeColor = System.Drawing.Color.White
        Me.MultipleVideoView.Location = New System.Drawing.Point(21, 40)
        Me.MultipleVideoView.Name = "MultipleVideoView"
        Me.MultipleVideoView.Size = New System.Drawing.Size(75, 17)
        Me.MultipleVideoView.TabIndex = 2075
        Me.MultipleVideoView.Text = "DJ . Videos"
        Me.ToolTip1.SetToolTip(Me.MultipleVideoView, "Activate Multiple Videos Art DJ View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos Múltiples" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MultipleVideoView.UseVisualStyleBackColor = True
        '
        'VideoMix
        '
        Me.VideoMix.AutoSize = True
        Me.VideoMix.ForeColor = System.Drawing.Color.White
        Me.VideoMix.Location = New System.Drawing.Point(21, 86)
        Me.VideoMix.Name = "VideoMix"
        Me.VideoMix.Size = New System.Drawing.Size(78, 17)
        Me.VideoMix.TabIndex = 2076
        Me.VideoMix.Text = "Video . Pics"
        Me.ToolTip1.SetToolTip(Me.VideoMix, "Activate Videos, Web Art View with Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos, Internet con Fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideoMix.UseVisualStyleBackColor = True
        '
        'VideoSolo
        '
        Me.VideoSolo.AutoSize = True
        Me.VideoSolo.ForeColor = System.Drawing.Color.White
        Me.VideoSolo.Location = New System.Drawing.Point(164, 329)
        Me.VideoSolo.Name = "VideoSolo"
        Me.VideoSolo.Size = New System.Drawing.Size(76, 17)
        Me.VideoSolo.TabIndex = 2077
        Me.VideoSolo.Text = "Video Solo"
        Me.ToolTip1.SetToolTip(Me.VideoSolo, "Activate Multiple Videos Art DJ View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos Múltiples" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideoSolo.UseVisualStyleBackColor = True
        Me.VideoSolo.Visible = False
        '
        'ClearPlayLst
        '
        Me.ClearPlayLst.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearPlayLst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlayLst.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlayLst.Location = New System.Drawing.Point(56, 35)
        Me.ClearPlayLst.Name = "ClearPlayLst"
        Me.ClearPlayLst.Size = New System.Drawing.Size(16, 16)
        Me.ClearPlayLst.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlayLst.TabIndex = 2113
        Me.ClearPlayLst.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ClearPlayLst, "Clear the Selection List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Listado de Selecciones.")
        '
        'ClearPlayLst2
        '
        Me.ClearPlayLst2.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearPlayLst2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlayLst2.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst2.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlayLst2.Location = New System.Drawing.Point(56, 34)
        Me.ClearPlayLst2.Name = "ClearPlayLst2"
        Me.ClearPlayLst2.Size = New System.Drawing.Size(16, 16)
        Me.ClearPlayLst2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlayLst2.TabIndex = 2114
        Me.ClearPlayLst2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ClearPlayLst2, "Clear the Selection List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Listado de Selecciones.")
        '
        'ClearPlayLst3
        '
        Me.ClearPlayLst3.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearPlayLst3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlayLst3.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst3.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlayLst3.Location = New System.Drawing.Point(56, 34)
        Me.ClearPlayLst3.Name = "ClearPlayLst3"
        Me.ClearPlayLst3.Size = New System.Drawing.Size(16, 16)
        Me.ClearPlayLst3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlayLst3.TabIndex = 2115
        Me.ClearPlayLst3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ClearPlayLst3, "Clear the Selection List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Listado de Selecciones.")
        '
        'ClearPlayLst4
        '
        Me.ClearPlayLst4.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearPlayLst4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlayLst4.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst4.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlayLst4.Location = New System.Drawing.Point(56, 34)
        Me.ClearPlayLst4.Name = "ClearPlayLst4"
        Me.ClearPlayLst4.Size = New System.Drawing.Size(16, 16)
        Me.ClearPlayLst4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlayLst4.TabIndex = 2116
        Me.ClearPlayLst4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ClearPlayLst4, "Clear the Selection List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Listado de Selecciones.")
        '
        'ClearPlayLst5
        '
        Me.ClearPlayLst5.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearPlayLst5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearPlayLst5.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ClearPlayLst5.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearPlayLst5.Location = New System.Drawing.Point(205, 287)
        Me.ClearPlayLst5.Name = "ClearPlayLst5"
        Me.ClearPlayLst5.Size = New System.Drawing.Size(16, 16)
        Me.ClearPlayLst5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClearPlayLst5.TabIndex = 2117
        Me.ClearPlayLst5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ClearPlayLst5, "Clear the Selection List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar el Listado de Selecciones.")
        Me.ClearPlayLst5.Visible = False
        '
        'MaxiMode
        '
        Me.MaxiMode.AutoSize = True
        Me.MaxiMode.BackColor = System.Drawing.Color.Black
        Me.MaxiMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaxiMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaxiMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaxiMode.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxiMode.ForeColor = System.Drawing.Color.White
        Me.MaxiMode.Location = New System.Drawing.Point(50, 89)
        Me.MaxiMode.Name = "MaxiMode"
        Me.MaxiMode.Size = New System.Drawing.Size(12, 11)
        Me.MaxiMode.TabIndex = 2078
        Me.ToolTip1.SetToolTip(Me.MaxiMode, "View the Main Pictures Borders.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Marcos de la Fotografía Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MaxiMode.UseVisualStyleBackColor = False
        '
        'VideoWeb
        '
        Me.VideoWeb.AutoSize = True
        Me.VideoWeb.ForeColor = System.Drawing.Color.White
        Me.VideoWeb.Location = New System.Drawing.Point(21, 63)
        Me.VideoWeb.Name = "VideoWeb"
        Me.VideoWeb.Size = New System.Drawing.Size(81, 17)
        Me.VideoWeb.TabIndex = 2078
        Me.VideoWeb.Text = "Video . Web"
        Me.ToolTip1.SetToolTip(Me.VideoWeb, "Activate Videos and Web Art View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos y Internet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideoWeb.UseVisualStyleBackColor = True
        '
        'VidNone
        '
        Me.VidNone.AutoSize = True
        Me.VidNone.ForeColor = System.Drawing.Color.White
        Me.VidNone.Location = New System.Drawing.Point(21, 155)
        Me.VidNone.Name = "VidNone"
        Me.VidNone.Size = New System.Drawing.Size(50, 17)
        Me.VidNone.TabIndex = 2079
        Me.VidNone.Text = "None"
        Me.ToolTip1.SetToolTip(Me.VidNone, "Deactivate Videos and Web Art View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Panorama de Videos y Internet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidNone.UseVisualStyleBackColor = True
        '
        'PictureSolo
        '
        Me.PictureSolo.AutoSize = True
        Me.PictureSolo.ForeColor = System.Drawing.Color.White
        Me.PictureSolo.Location = New System.Drawing.Point(164, 309)
        Me.PictureSolo.Name = "PictureSolo"
        Me.PictureSolo.Size = New System.Drawing.Size(82, 17)
        Me.PictureSolo.TabIndex = 2080
        Me.PictureSolo.Text = "Picture Solo"
        Me.ToolTip1.SetToolTip(Me.PictureSolo, "Activate Multiple Pictures / Videos Art DJ View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Fotografías y Videos Múltiples" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PictureSolo.UseVisualStyleBackColor = True
        Me.PictureSolo.Visible = False
        '
        'PicPause
        '
        Me.PicPause.BackColor = System.Drawing.Color.Black
        Me.PicPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPause.Image = Global.PELNELIA.My.Resources.Resources.Breakall_6323
        Me.PicPause.Location = New System.Drawing.Point(44, 255)
        Me.PicPause.Name = "PicPause"
        Me.PicPause.Size = New System.Drawing.Size(14, 14)
        Me.PicPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPause.TabIndex = 2081
        Me.PicPause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPause, "Pause the Pictures Slide changer on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar el Cambiador de las Fotografías en la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Principal.")
        '
        'PicStart
        '
        Me.PicStart.BackColor = System.Drawing.Color.Black
        Me.PicStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStart.Image = Global.PELNELIA.My.Resources.Resources.startwithoutdebugging_6556
        Me.PicStart.Location = New System.Drawing.Point(60, 256)
        Me.PicStart.Name = "PicStart"
        Me.PicStart.Size = New System.Drawing.Size(12, 12)
        Me.PicStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStart.TabIndex = 2082
        Me.PicStart.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStart, "Activate the Pictures Slide changer on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar el Cambiador de las Fotografías en la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Principal.")
        '
        'VolumeSliderTime
        '
        Me.VolumeSliderTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumeSliderTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeSliderTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeSliderTime.Location = New System.Drawing.Point(24, 269)
        Me.VolumeSliderTime.MaxLength = 5
        Me.VolumeSliderTime.Name = "VolumeSliderTime"
        Me.VolumeSliderTime.Size = New System.Drawing.Size(62, 20)
        Me.VolumeSliderTime.TabIndex = 2081
        Me.VolumeSliderTime.Text = "10"
        Me.VolumeSliderTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.VolumeSliderTime, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'AudioMix
        '
        Me.AudioMix.AutoSize = True
        Me.AudioMix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioMix.ForeColor = System.Drawing.Color.White
        Me.AudioMix.Location = New System.Drawing.Point(23, 234)
        Me.AudioMix.Name = "AudioMix"
        Me.AudioMix.Size = New System.Drawing.Size(63, 17)
        Me.AudioMix.TabIndex = 2083
        Me.AudioMix.Text = "DJ Audio"
        Me.ToolTip1.SetToolTip(Me.AudioMix, "Activate Multiple Audio Sound Mix." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Múltiples Sonido de Audio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AudioMix.UseVisualStyleBackColor = True
        '
        'ResetAllVIdeos
        '
        Me.ResetAllVIdeos.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ResetAllVIdeos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetAllVIdeos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetAllVIdeos.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.ResetAllVIdeos.Image = Global.PELNELIA.My.Resources.Resources.Shader_epx
        Me.ResetAllVIdeos.Location = New System.Drawing.Point(327, 233)
        Me.ResetAllVIdeos.Name = "ResetAllVIdeos"
        Me.ResetAllVIdeos.Size = New System.Drawing.Size(12, 12)
        Me.ResetAllVIdeos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetAllVIdeos.TabIndex = 2126
        Me.ResetAllVIdeos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetAllVIdeos, "Reset all Videos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear todos los Videos.")
        '
        'DeskMix
        '
        Me.DeskMix.AutoSize = True
        Me.DeskMix.ForeColor = System.Drawing.Color.White
        Me.DeskMix.Location = New System.Drawing.Point(21, 132)
        Me.DeskMix.Name = "DeskMix"
        Me.DeskMix.Size = New System.Drawing.Size(77, 17)
        Me.DeskMix.TabIndex = 2084
        Me.DeskMix.Text = "Desk . Web"
        Me.ToolTip1.SetToolTip(Me.DeskMix, "Activate Videos, Web Art View with Desktop Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos, Internet con Fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Escritorio al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DeskMix.UseVisualStyleBackColor = True
        '
        'RecordCursor
        '
        Me.RecordCursor.AutoSize = True
        Me.RecordCursor.ForeColor = System.Drawing.Color.White
        Me.RecordCursor.Location = New System.Drawing.Point(6, 14)
        Me.RecordCursor.Name = "RecordCursor"
        Me.RecordCursor.Size = New System.Drawing.Size(93, 17)
        Me.RecordCursor.TabIndex = 2086
        Me.RecordCursor.Text = "Record Cursor"
        Me.ToolTip1.SetToolTip(Me.RecordCursor, "Include the Cursor in Recording." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Incluir el Cursor en la Grabación.")
        Me.RecordCursor.UseVisualStyleBackColor = True
        '
        'RecordSound
        '
        Me.RecordSound.AutoSize = True
        Me.RecordSound.ForeColor = System.Drawing.Color.White
        Me.RecordSound.Location = New System.Drawing.Point(6, 35)
        Me.RecordSound.Name = "RecordSound"
        Me.RecordSound.Size = New System.Drawing.Size(94, 17)
        Me.RecordSound.TabIndex = 2087
        Me.RecordSound.Text = "Record Sound"
        Me.ToolTip1.SetToolTip(Me.RecordSound, "Include the Sound in Recording." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Incluir el Sonido en la Grabación.")
        Me.RecordSound.UseVisualStyleBackColor = True
        '
        'RecordRegion
        '
        Me.RecordRegion.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.RecordRegion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecordRegion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecordRegion.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.RecordRegion.Image = Global.PELNELIA.My.Resources.Resources.Ruler
        Me.RecordRegion.Location = New System.Drawing.Point(6, 59)
        Me.RecordRegion.Name = "RecordRegion"
        Me.RecordRegion.Size = New System.Drawing.Size(13, 13)
        Me.RecordRegion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RecordRegion.TabIndex = 2128
        Me.RecordRegion.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RecordRegion, "Select Recording Region." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar los Parámetros de Grabación.")
        '
        'StartRecording
        '
        Me.StartRecording.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartRecording.BackColor = System.Drawing.Color.Black
        Me.StartRecording.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartRecording.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotations_Play_16xLG_color
        Me.StartRecording.Location = New System.Drawing.Point(25, 90)
        Me.StartRecording.Name = "StartRecording"
        Me.StartRecording.Size = New System.Drawing.Size(16, 16)
        Me.StartRecording.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartRecording.TabIndex = 2129
        Me.StartRecording.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StartRecording, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StopRecording
        '
        Me.StopRecording.BackColor = System.Drawing.Color.Black
        Me.StopRecording.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopRecording.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotations_Stop_16xLG_color
        Me.StopRecording.Location = New System.Drawing.Point(6, 90)
        Me.StopRecording.Name = "StopRecording"
        Me.StopRecording.Size = New System.Drawing.Size(16, 16)
        Me.StopRecording.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopRecording.TabIndex = 2130
        Me.StopRecording.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StopRecording, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(50, 77)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(25, 20)
        Me.TextBox1.TabIndex = 2135
        Me.TextBox1.Text = "10"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(79, 77)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(25, 20)
        Me.TextBox2.TabIndex = 2136
        Me.TextBox2.Text = "10"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(79, 100)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(25, 20)
        Me.TextBox3.TabIndex = 2138
        Me.TextBox3.Text = "10"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox3, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(50, 100)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(25, 20)
        Me.TextBox4.TabIndex = 2137
        Me.TextBox4.Text = "10"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox4, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'VideoTimng
        '
        Me.VideoTimng.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideoTimng.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VideoTimng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoTimng.Location = New System.Drawing.Point(24, 207)
        Me.VideoTimng.MaxLength = 5
        Me.VideoTimng.Name = "VideoTimng"
        Me.VideoTimng.ReadOnly = True
        Me.VideoTimng.Size = New System.Drawing.Size(62, 20)
        Me.VideoTimng.TabIndex = 2085
        Me.VideoTimng.Text = "5"
        Me.VideoTimng.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.VideoTimng, "Enter Audio Mix Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Tiempo en Segundos de la Mezcla de Audio.")
        '
        'HideWOrld
        '
        Me.HideWOrld.AutoSize = True
        Me.HideWOrld.BackColor = System.Drawing.Color.Black
        Me.HideWOrld.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HideWOrld.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.HideWOrld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWOrld.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideWOrld.ForeColor = System.Drawing.Color.White
        Me.HideWOrld.Location = New System.Drawing.Point(16, 93)
        Me.HideWOrld.Name = "HideWOrld"
        Me.HideWOrld.Size = New System.Drawing.Size(87, 43)
        Me.HideWOrld.TabIndex = 2083
        Me.HideWOrld.Text = "Hide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "World" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Widget               "
        Me.ToolTip1.SetToolTip(Me.HideWOrld, "Hide the World Widget." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Widget del Mundo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.HideWOrld.UseVisualStyleBackColor = False
        '
        'VideoDeskMix
        '
        Me.VideoDeskMix.AutoSize = True
        Me.VideoDeskMix.ForeColor = System.Drawing.Color.White
        Me.VideoDeskMix.Location = New System.Drawing.Point(21, 109)
        Me.VideoDeskMix.Name = "VideoDeskMix"
        Me.VideoDeskMix.Size = New System.Drawing.Size(87, 17)
        Me.VideoDeskMix.TabIndex = 2087
        Me.VideoDeskMix.Text = "Desk . Videos"
        Me.ToolTip1.SetToolTip(Me.VideoDeskMix, "Activate Videos, Web Art View with Desktop Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Videos, Internet con Fotografías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Escritorio al Estilo Discoteca." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideoDeskMix.UseVisualStyleBackColor = True
        '
        'MaxWebPreviewSrn
        '
        Me.MaxWebPreviewSrn.AutoSize = True
        Me.MaxWebPreviewSrn.BackColor = System.Drawing.Color.Black
        Me.MaxWebPreviewSrn.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaxWebPreviewSrn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaxWebPreviewSrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaxWebPreviewSrn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxWebPreviewSrn.ForeColor = System.Drawing.Color.White
        Me.MaxWebPreviewSrn.Location = New System.Drawing.Point(226, 381)
        Me.MaxWebPreviewSrn.Name = "MaxWebPreviewSrn"
        Me.MaxWebPreviewSrn.Size = New System.Drawing.Size(12, 11)
        Me.MaxWebPreviewSrn.TabIndex = 2080
        Me.ToolTip1.SetToolTip(Me.MaxWebPreviewSrn, "Maximize the Web Preview Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximizar la Pantalla de Preestreno del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MaxWebPreviewSrn.UseVisualStyleBackColor = False
        '
        'WebArt
        '
        Me.WebArt.AutoSize = True
        Me.WebArt.ForeColor = System.Drawing.Color.White
        Me.WebArt.Location = New System.Drawing.Point(28, 33)
        Me.WebArt.Name = "WebArt"
        Me.WebArt.Size = New System.Drawing.Size(58, 17)
        Me.WebArt.TabIndex = 2086
        Me.WebArt.Text = "Pelnelia Art"
        Me.ToolTip1.SetToolTip(Me.WebArt, "Activate Web Art View Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panorama de Arte Internet con Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WebArt.UseVisualStyleBackColor = True
        '
        'WebArtDisactivation
        '
        Me.WebArtDisactivation.AutoSize = True
        Me.WebArtDisactivation.ForeColor = System.Drawing.Color.White
        Me.WebArtDisactivation.Location = New System.Drawing.Point(28, 53)
        Me.WebArtDisactivation.Name = "WebArtDisactivation"
        Me.WebArtDisactivation.Size = New System.Drawing.Size(50, 17)
        Me.WebArtDisactivation.TabIndex = 2085
        Me.WebArtDisactivation.Text = "None"
        Me.ToolTip1.SetToolTip(Me.WebArtDisactivation, "Deactivate Web Art View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Panorama de Arte Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WebArtDisactivation.UseVisualStyleBackColor = True
        '
        'PauseWebWidgets
        '
        Me.PauseWebWidgets.AutoSize = True
        Me.PauseWebWidgets.BackColor = System.Drawing.Color.Black
        Me.PauseWebWidgets.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PauseWebWidgets.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PauseWebWidgets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PauseWebWidgets.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseWebWidgets.ForeColor = System.Drawing.Color.White
        Me.PauseWebWidgets.Location = New System.Drawing.Point(17, 139)
        Me.PauseWebWidgets.Name = "PauseWebWidgets"
        Me.PauseWebWidgets.Size = New System.Drawing.Size(86, 30)
        Me.PauseWebWidgets.TabIndex = 2087
        Me.PauseWebWidgets.Text = "Widget" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Movement      "
        Me.ToolTip1.SetToolTip(Me.PauseWebWidgets, "Activate or Pause Movement on Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar o Pausar los Widgets en Marcha." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PauseWebWidgets.UseVisualStyleBackColor = False
        '
        'ActivateWidgetsBords
        '
        Me.ActivateWidgetsBords.AutoSize = True
        Me.ActivateWidgetsBords.BackColor = System.Drawing.Color.Black
        Me.ActivateWidgetsBords.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivateWidgetsBords.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivateWidgetsBords.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateWidgetsBords.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateWidgetsBords.ForeColor = System.Drawing.Color.White
        Me.ActivateWidgetsBords.Location = New System.Drawing.Point(22, 238)
        Me.ActivateWidgetsBords.Name = "ActivateWidgetsBords"
        Me.ActivateWidgetsBords.Size = New System.Drawing.Size(64, 30)
        Me.ActivateWidgetsBords.TabIndex = 2089
        Me.ActivateWidgetsBords.Text = "All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borders  "
        Me.ToolTip1.SetToolTip(Me.ActivateWidgetsBords, "Activate Widgets Frame Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar los Marcos en los Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ActivateWidgetsBords.UseVisualStyleBackColor = False
        '
        'VideosFrameBorders
        '
        Me.VideosFrameBorders.AutoSize = True
        Me.VideosFrameBorders.BackColor = System.Drawing.Color.Black
        Me.VideosFrameBorders.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VideosFrameBorders.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideosFrameBorders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosFrameBorders.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideosFrameBorders.ForeColor = System.Drawing.Color.White
        Me.VideosFrameBorders.Location = New System.Drawing.Point(22, 207)
        Me.VideosFrameBorders.Name = "VideosFrameBorders"
        Me.VideosFrameBorders.Size = New System.Drawing.Size(64, 30)
        Me.VideosFrameBorders.TabIndex = 2091
        Me.VideosFrameBorders.Text = "Videos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borders  "
        Me.ToolTip1.SetToolTip(Me.VideosFrameBorders, "Activate Videos Frame Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar los Marcos en los Videos.")
        Me.VideosFrameBorders.UseVisualStyleBackColor = False
        '
        'PicframeActBorder
        '
        Me.PicframeActBorder.AutoSize = True
        Me.PicframeActBorder.BackColor = System.Drawing.Color.Black
        Me.PicframeActBorder.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PicframeActBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicframeActBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicframeActBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicframeActBorder.ForeColor = System.Drawing.Color.White
        Me.PicframeActBorder.Location = New System.Drawing.Point(22, 177)
        Me.PicframeActBorder.Name = "PicframeActBorder"
        Me.PicframeActBorder.Size = New System.Drawing.Size(64, 30)
        Me.PicframeActBorder.TabIndex = 2092
        Me.PicframeActBorder.Text = "Pictures " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borders "
        Me.ToolTip1.SetToolTip(Me.PicframeActBorder, "Activate Pictures Frame Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar los Marcos de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicframeActBorder.UseVisualStyleBackColor = False
        '
        'AllSimultaneousFrmClr3
        '
        Me.AllSimultaneousFrmClr3.AutoSize = True
        Me.AllSimultaneousFrmClr3.BackColor = System.Drawing.Color.Black
        Me.AllSimultaneousFrmClr3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllSimultaneousFrmClr3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AllSimultaneousFrmClr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllSimultaneousFrmClr3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllSimultaneousFrmClr3.ForeColor = System.Drawing.Color.White
        Me.AllSimultaneousFrmClr3.Location = New System.Drawing.Point(53, 197)
        Me.AllSimultaneousFrmClr3.Name = "AllSimultaneousFrmClr3"
        Me.AllSimultaneousFrmClr3.Size = New System.Drawing.Size(12, 11)
        Me.AllSimultaneousFrmClr3.TabIndex = 2038
        Me.ToolTip1.SetToolTip(Me.AllSimultaneousFrmClr3, "Change all Pop Out Texts Colors automatically randomly " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "every 10  seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el" & _
                " Color de todos los Textos Saltantes al azar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automáticamente cada 10 segundos.")
        Me.AllSimultaneousFrmClr3.UseVisualStyleBackColor = False
        '
        'TxtViewer
        '
        Me.TxtViewer.BackColor = System.Drawing.Color.Black
        Me.TxtViewer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtViewer.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.TxtViewer.Location = New System.Drawing.Point(31, 30)
        Me.TxtViewer.Name = "TxtViewer"
        Me.TxtViewer.Size = New System.Drawing.Size(12, 12)
        Me.TxtViewer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TxtViewer.TabIndex = 2036
        Me.TxtViewer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtViewer, "Hide Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar Texto Seleccionado.")
        '
        'ChngPoPoutTxt
        '
        Me.ChngPoPoutTxt.ForeColor = System.Drawing.Color.DarkRed
        Me.ChngPoPoutTxt.Location = New System.Drawing.Point(6, 299)
        Me.ChngPoPoutTxt.Name = "ChngPoPoutTxt"
        Me.ChngPoPoutTxt.Size = New System.Drawing.Size(106, 21)
        Me.ChngPoPoutTxt.TabIndex = 2030
        Me.ToolTip1.SetToolTip(Me.ChngPoPoutTxt, "Enter Text for Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto a Cambiarle al Texto Saltante .")
        '
        'TxtOption
        '
        Me.TxtOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOption.ForeColor = System.Drawing.Color.Maroon
        Me.TxtOption.Location = New System.Drawing.Point(46, 29)
        Me.TxtOption.MaxLength = 2
        Me.TxtOption.Name = "TxtOption"
        Me.TxtOption.Size = New System.Drawing.Size(32, 26)
        Me.TxtOption.TabIndex = 2032
        Me.TxtOption.Text = "1"
        Me.TxtOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtOption, "Enter Text Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Texto Saltante a Cambiar.")
        '
        'TxtCloser
        '
        Me.TxtCloser.BackColor = System.Drawing.Color.Black
        Me.TxtCloser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtCloser.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.TxtCloser.Location = New System.Drawing.Point(81, 43)
        Me.TxtCloser.Name = "TxtCloser"
        Me.TxtCloser.Size = New System.Drawing.Size(12, 12)
        Me.TxtCloser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TxtCloser.TabIndex = 2031
        Me.TxtCloser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtCloser, "View Selected Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar Texto Seleccionado.")
        '
        'chngPopTextColor
        '
        Me.chngPopTextColor.BackColor = System.Drawing.Color.Black
        Me.chngPopTextColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextColor.Image = Global.PELNELIA.My.Resources.Resources.palette
        Me.chngPopTextColor.Location = New System.Drawing.Point(32, 134)
        Me.chngPopTextColor.Name = "chngPopTextColor"
        Me.chngPopTextColor.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextColor.TabIndex = 2033
        Me.chngPopTextColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextColor, "Change the Fore Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Texto Saltante.")
        '
        'chngPopTextfnt
        '
        Me.chngPopTextfnt.BackColor = System.Drawing.Color.Black
        Me.chngPopTextfnt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextfnt.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.chngPopTextfnt.Location = New System.Drawing.Point(32, 117)
        Me.chngPopTextfnt.Name = "chngPopTextfnt"
        Me.chngPopTextfnt.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextfnt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextfnt.TabIndex = 2034
        Me.chngPopTextfnt.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextfnt, "Change the Font of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Estilo y Tamaño del Texto Saltante.")
        '
        'chngPopTextBckgColor
        '
        Me.chngPopTextBckgColor.BackColor = System.Drawing.Color.Black
        Me.chngPopTextBckgColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngPopTextBckgColor.Image = Global.PELNELIA.My.Resources.Resources.palette
        Me.chngPopTextBckgColor.Location = New System.Drawing.Point(32, 152)
        Me.chngPopTextBckgColor.Name = "chngPopTextBckgColor"
        Me.chngPopTextBckgColor.Size = New System.Drawing.Size(11, 11)
        Me.chngPopTextBckgColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngPopTextBckgColor.TabIndex = 2035
        Me.chngPopTextBckgColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngPopTextBckgColor, "Change the Background Color of the Pop Out Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Trasfondo del Texto Saltante.")
        '
        'TextsMoving
        '
        Me.TextsMoving.AutoSize = True
        Me.TextsMoving.BackColor = System.Drawing.Color.Black
        Me.TextsMoving.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextsMoving.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextsMoving.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextsMoving.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextsMoving.ForeColor = System.Drawing.Color.White
        Me.TextsMoving.Location = New System.Drawing.Point(53, 236)
        Me.TextsMoving.Name = "TextsMoving"
        Me.TextsMoving.Size = New System.Drawing.Size(12, 11)
        Me.TextsMoving.TabIndex = 2097
        Me.ToolTip1.SetToolTip(Me.TextsMoving, "Activate Text Movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Movimiento en los Textos.")
        Me.TextsMoving.UseVisualStyleBackColor = False
        '
        'ActvDJWidget
        '
        Me.ActvDJWidget.AutoSize = True
        Me.ActvDJWidget.BackColor = System.Drawing.Color.Black
        Me.ActvDJWidget.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActvDJWidget.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActvDJWidget.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvDJWidget.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvDJWidget.ForeColor = System.Drawing.Color.White
        Me.ActvDJWidget.Location = New System.Drawing.Point(19, 215)
        Me.ActvDJWidget.Name = "ActvDJWidget"
        Me.ActvDJWidget.Size = New System.Drawing.Size(84, 30)
        Me.ActvDJWidget.TabIndex = 2090
        Me.ActvDJWidget.Text = "Widget DJ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia Player      "
        Me.ToolTip1.SetToolTip(Me.ActvDJWidget, "View the DJ Pelnelia Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Reproductor de la Discoteca Pelnelia.")
        Me.ActvDJWidget.UseVisualStyleBackColor = False
        '
        'ActvFrameWidgets
        '
        Me.ActvFrameWidgets.AutoSize = True
        Me.ActvFrameWidgets.BackColor = System.Drawing.Color.Black
        Me.ActvFrameWidgets.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActvFrameWidgets.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActvFrameWidgets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvFrameWidgets.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvFrameWidgets.ForeColor = System.Drawing.Color.White
        Me.ActvFrameWidgets.Location = New System.Drawing.Point(19, 252)
        Me.ActvFrameWidgets.Name = "ActvFrameWidgets"
        Me.ActvFrameWidgets.Size = New System.Drawing.Size(84, 30)
        Me.ActvFrameWidgets.TabIndex = 2091
        Me.ActvFrameWidgets.Text = "Frame" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Widgets           "
        Me.ToolTip1.SetToolTip(Me.ActvFrameWidgets, "View Frame Widgets." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Marcos Widgets.")
        Me.ActvFrameWidgets.UseVisualStyleBackColor = False
        '
        'TxtTopMode
        '
        Me.TxtTopMode.AutoSize = True
        Me.TxtTopMode.BackColor = System.Drawing.Color.Black
        Me.TxtTopMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TxtTopMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TxtTopMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtTopMode.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTopMode.ForeColor = System.Drawing.Color.White
        Me.TxtTopMode.Location = New System.Drawing.Point(16, 256)
        Me.TxtTopMode.Name = "TxtTopMode"
        Me.TxtTopMode.Size = New System.Drawing.Size(83, 17)
        Me.TxtTopMode.TabIndex = 2099
        Me.TxtTopMode.Text = "On Top Mode"
        Me.ToolTip1.SetToolTip(Me.TxtTopMode, "Activate Top Mode on Texts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Modo Superior en los Textos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TxtTopMode.UseVisualStyleBackColor = False
        '
        'TxtWebLinks
        '
        Me.TxtWebLinks.AutoSize = True
        Me.TxtWebLinks.BackColor = System.Drawing.Color.Black
        Me.TxtWebLinks.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TxtWebLinks.Checked = True
        Me.TxtWebLinks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TxtWebLinks.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TxtWebLinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtWebLinks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWebLinks.ForeColor = System.Drawing.Color.White
        Me.TxtWebLinks.Location = New System.Drawing.Point(81, 90)
        Me.TxtWebLinks.Name = "TxtWebLinks"
        Me.TxtWebLinks.Size = New System.Drawing.Size(12, 11)
        Me.TxtWebLinks.TabIndex = 2100
        Me.ToolTip1.SetToolTip(Me.TxtWebLinks, "Activate or Disactivate Web links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar o Desactivar los Enlaces del Internet.")
        Me.TxtWebLinks.UseVisualStyleBackColor = False
        '
        'ViewAllTxts
        '
        Me.ViewAllTxts.AutoSize = True
        Me.ViewAllTxts.BackColor = System.Drawing.Color.Black
        Me.ViewAllTxts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ViewAllTxts.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ViewAllTxts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAllTxts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAllTxts.ForeColor = System.Drawing.Color.White

    End Sub


End Class
