Option Compare Text

Partial Class Menu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.ToolTip1.SetToolTip(Me.ViewCMBorder, "Visualizar el Cuadro del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controlador Principal.")
        Me.ViewCMBorder.UseVisualStyleBackColor = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label12)
        Me.TabPage10.Controls.Add(Me.CloseCollageNav)
        Me.TabPage10.Controls.Add(Me.Label13)
        Me.TabPage10.Controls.Add(Me.CloseCollageText)
        Me.TabPage10.Controls.Add(Me.Label10)
        Me.TabPage10.Controls.Add(Me.CloseCollageVideo)
        Me.TabPage10.Controls.Add(Me.Label11)
        Me.TabPage10.Controls.Add(Me.CloseScreenMon)
        Me.TabPage10.Controls.Add(Me.Label9)
        Me.TabPage10.Controls.Add(Me.CloseCollage)
        Me.TabPage10.Controls.Add(Me.Label8)
        Me.TabPage10.Controls.Add(Me.CloseMainContr)
        Me.TabPage10.ForeColor = System.Drawing.Color.White
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(517, 63)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Close Screens Control"
        Me.ToolTip1.SetToolTip(Me.TabPage10, "Control de cerrar las Pantallas.")
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(378, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 15)
        Me.Label12.TabIndex = 1906
        Me.Label12.Text = "Collage with Web"
        '
        'CloseCollageNav
        '
        Me.CloseCollageNav.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseCollageNav.BackColor = System.Drawing.Color.Transparent
        Me.CloseCollageNav.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseCollageNav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollageNav.FlatAppearance.BorderSize = 0
        Me.CloseCollageNav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseCollageNav.ForeColor = System.Drawing.Color.White
        Me.CloseCollageNav.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseCollageNav.Location = New System.Drawing.Point(355, 32)
        Me.CloseCollageNav.Name = "CloseCollageNav"
        Me.CloseCollageNav.Size = New System.Drawing.Size(20, 20)
        Me.CloseCollageNav.TabIndex = 1905
        Me.ToolTip1.SetToolTip(Me.CloseCollageNav, "Cerrar el Collage con Navegador.")
        Me.CloseCollageNav.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(378, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 15)
        Me.Label13.TabIndex = 1904
        Me.Label13.Text = "Collage with Text"
        '
        'CloseCollageText
        '
        Me.CloseCollageText.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseCollageText.BackColor = System.Drawing.Color.Transparent
        Me.CloseCollageText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseCollageText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollageText.FlatAppearance.BorderSize = 0
        Me.CloseCollageText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseCollageText.ForeColor = System.Drawing.Color.White
        Me.CloseCollageText.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseCollageText.Location = New System.Drawing.Point(355, 10)
        Me.CloseCollageText.Name = "CloseCollageText"
        Me.CloseCollageText.Size = New System.Drawing.Size(20, 20)
        Me.CloseCollageText.TabIndex = 1903
        Me.ToolTip1.SetToolTip(Me.CloseCollageText, "Cerrar el Collage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CloseCollageText.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(209, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 15)
        Me.Label10.TabIndex = 1902
        Me.Label10.Text = "Collage with Video"
        '
        'CloseCollageVideo
        '
        Me.CloseCollageVideo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseCollageVideo.BackColor = System.Drawing.Color.Transparent
        Me.CloseCollageVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseCollageVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollageVideo.FlatAppearance.BorderSize = 0
        Me.CloseCollageVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseCollageVideo.ForeColor = System.Drawing.Color.White
        Me.CloseCollageVideo.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseCollageVideo.Location = New System.Drawing.Point(186, 31)
        Me.CloseCollageVideo.Name = "CloseCollageVideo"
        Me.CloseCollageVideo.Size = New System.Drawing.Size(20, 20)
        Me.CloseCollageVideo.TabIndex = 1901
        Me.ToolTip1.SetToolTip(Me.CloseCollageVideo, "Cerrar el Collage con Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CloseCollageVideo.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(209, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 15)
        Me.Label11.TabIndex = 1900
        Me.Label11.Text = "External Monitor Screen"
        '
        'CloseScreenMon
        '
        Me.CloseScreenMon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseScreenMon.BackColor = System.Drawing.Color.Transparent
        Me.CloseScreenMon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseScreenMon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseScreenMon.FlatAppearance.BorderSize = 0
        Me.CloseScreenMon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseScreenMon.ForeColor = System.Drawing.Color.White
        Me.CloseScreenMon.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseScreenMon.Location = New System.Drawing.Point(186, 9)
        Me.CloseScreenMon.Name = "CloseScreenMon"
        Me.CloseScreenMon.Size = New System.Drawing.Size(20, 20)
        Me.CloseScreenMon.TabIndex = 1899
        Me.ToolTip1.SetToolTip(Me.CloseScreenMon, "Cerrar la Pantalla Externa.")
        Me.CloseScreenMon.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(52, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 15)
        Me.Label9.TabIndex = 1898
        Me.Label9.Text = "Collage II"
        '
        'CloseCollage
        '
        Me.CloseCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseCollage.BackColor = System.Drawing.Color.Transparent
        Me.CloseCollage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseCollage.FlatAppearance.BorderSize = 0
        Me.CloseCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseCollage.ForeColor = System.Drawing.Color.Black
        Me.CloseCollage.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseCollage.Location = New System.Drawing.Point(29, 31)
        Me.CloseCollage.Name = "CloseCollage"
        Me.CloseCollage.Size = New System.Drawing.Size(20, 20)
        Me.CloseCollage.TabIndex = 1897
        Me.ToolTip1.SetToolTip(Me.CloseCollage, "Cerrar el Collage II.")
        Me.CloseCollage.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(52, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 1896
        Me.Label8.Text = "Main Controller"
        '
        'CloseMainContr
        '
        Me.CloseMainContr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CloseMainContr.BackColor = System.Drawing.Color.Transparent
        Me.CloseMainContr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseMainContr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseMainContr.FlatAppearance.BorderSize = 0
        Me.CloseMainContr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseMainContr.ForeColor = System.Drawing.Color.Black
        Me.CloseMainContr.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CloseMainContr.Location = New System.Drawing.Point(29, 9)
        Me.CloseMainContr.Name = "CloseMainContr"
        Me.CloseMainContr.Size = New System.Drawing.Size(20, 20)
        Me.CloseMainContr.TabIndex = 1895
        Me.ToolTip1.SetToolTip(Me.CloseMainContr, "Cerrar el Controlador Principal.")
        Me.CloseMainContr.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(300, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(207, 15)
        Me.Label16.TabIndex = 1904
        Me.Label16.Text = "Reset the playlists to their initial locations"
        Me.ToolTip1.SetToolTip(Me.Label16, "Colocar los Reproductores a sus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Localizaciones Iniciales.")
        '
        'ResetPlaylistsIL
        '
        Me.ResetPlaylistsIL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetPlaylistsIL.BackColor = System.Drawing.Color.Transparent
        Me.ResetPlaylistsIL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetPlaylistsIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetPlaylistsIL.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ResetPlaylistsIL.FlatAppearance.BorderSize = 0
        Me.ResetPlaylistsIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetPlaylistsIL.ForeColor = System.Drawing.Color.White
        Me.ResetPlaylistsIL.Image = Global.PELNELIA.My.Resources.Resources.sport_golf
        Me.ResetPlaylistsIL.Location = New System.Drawing.Point(278, 9)
        Me.ResetPlaylistsIL.Name = "ResetPlaylistsIL"
        Me.ResetPlaylistsIL.Size = New System.Drawing.Size(17, 17)
        Me.ResetPlaylistsIL.TabIndex = 1903
        Me.ToolTip1.SetToolTip(Me.ResetPlaylistsIL, "Colocar los listados de Selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a sus localizaciones iniciales.")
        Me.ResetPlaylistsIL.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(300, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(202, 15)
        Me.Label17.TabIndex = 1906
        Me.Label17.Text = "Reset the players to their initial locations"
        Me.ToolTip1.SetToolTip(Me.Label17, "Colocar los Reproductores a sus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Localizaciones Iniciales.")
        '
        'ResetTPlyIL
        '
        Me.ResetTPlyIL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetTPlyIL.BackColor = System.Drawing.Color.Transparent
        Me.ResetTPlyIL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetTPlyIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetTPlyIL.FlatAppearance.BorderSize = 0
        Me.ResetTPlyIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetTPlyIL.ForeColor = System.Drawing.Color.White
        Me.ResetTPlyIL.Image = Global.PELNELIA.My.Resources.Resources.sport_golf
        Me.ResetTPlyIL.Location = New System.Drawing.Point(278, 31)
        Me.ResetTPlyIL.Name = "ResetTPlyIL"
        Me.ResetTPlyIL.Size = New System.Drawing.Size(17, 17)
        Me.ResetTPlyIL.TabIndex = 1905
        Me.ToolTip1.SetToolTip(Me.ResetTPlyIL, "Colocar los Reproductores a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sus localizaciones iniciales.")
        Me.ResetTPlyIL.UseVisualStyleBackColor = False
        '
        'ResetControlsIL
        '
        Me.ResetControlsIL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetControlsIL.BackColor = System.Drawing.Color.Transparent
        Me.ResetControlsIL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetControlsIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetControlsIL.FlatAppearance.BorderSize = 0
        Me.ResetControlsIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetControlsIL.ForeColor = System.Drawing.Color.Black
        Me.ResetControlsIL.Image = Global.PELNELIA.My.Resources.Resources.sport_golf
        Me.ResetControlsIL.Location = New System.Drawing.Point(6, 9)
        Me.ResetControlsIL.Name = "ResetControlsIL"
        Me.ResetControlsIL.Size = New System.Drawing.Size(17, 17)
        Me.ResetControlsIL.TabIndex = 1907
        Me.ToolTip1.SetToolTip(Me.ResetControlsIL, "Colocar los visualizadores de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "controles a sus localizaciones iniciales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResetControlsIL.UseVisualStyleBackColor = False
        '
        'ChangelfMpicture
        '
        Me.ChangelfMpicture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChangelfMpicture.FlatAppearance.BorderSize = 0
        Me.ChangelfMpicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangelfMpicture.ForeColor = System.Drawing.Color.White
        Me.ChangelfMpicture.Image = Global.PELNELIA.My.Resources.Resources.photo
        Me.ChangelfMpicture.Location = New System.Drawing.Point(53, 17)
        Me.ChangelfMpicture.Name = "ChangelfMpicture"
        Me.ChangelfMpicture.Size = New System.Drawing.Size(18, 18)
        Me.ChangelfMpicture.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.ChangelfMpicture, "Change left side Menu Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía izquierda" & _
                 " del Menú.")
        Me.ChangelfMpicture.UseVisualStyleBackColor = True
        '
        'ChangeRtMPicture
        '
        Me.ChangeRtMPicture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChangeRtMPicture.FlatAppearance.BorderSize = 0
        Me.ChangeRtMPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangeRtMPicture.ForeColor = System.Drawing.Color.White
        Me.ChangeRtMPicture.Image = Global.PELNELIA.My.Resources.Resources.photos
        Me.ChangeRtMPicture.Location = New System.Drawing.Point(274, 17)
        Me.ChangeRtMPicture.Name = "ChangeRtMPicture"
        Me.ChangeRtMPicture.Size = New System.Drawing.Size(18, 18)
        Me.ChangeRtMPicture.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.ChangeRtMPicture, "Change right side Menu Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía derecha" & _
                 " del Menú.")
        Me.ChangeRtMPicture.UseVisualStyleBackColor = True
        '
        'CollageWizard
        '
        Me.CollageWizard.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageWizard.BackColor = System.Drawing.Color.Transparent
        Me.CollageWizard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CollageWizard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageWizard.FlatAppearance.BorderSize = 0
        Me.CollageWizard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWizard.ForeColor = System.Drawing.Color.Black
        Me.CollageWizard.Image = Global.PELNELIA.My.Resources.Resources.photo_album
        Me.CollageWizard.Location = New System.Drawing.Point(108, 18)
        Me.CollageWizard.Name = "CollageWizard"
        Me.CollageWizard.Size = New System.Drawing.Size(25, 25)
        Me.CollageWizard.TabIndex = 1915
        Me.ToolTip1.SetToolTip(Me.CollageWizard, "The Collage Mania Wizard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Mago de Collage Mania.")
        Me.CollageWizard.UseVisualStyleBackColor = False
        '
        'DJWizard
        '
        Me.DJWizard.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DJWizard.BackColor = System.Drawing.Color.Transparent
        Me.DJWizard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DJWizard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DJWizard.FlatAppearance.BorderSize = 0
        Me.DJWizard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DJWizard.ForeColor = System.Drawing.Color.Black
        Me.DJWizard.Image = Global.PELNELIA.My.Resources.Resources.magicwand
        Me.DJWizard.Location = New System.Drawing.Point(203, 17)
        Me.DJWizard.Name = "DJWizard"
        Me.DJWizard.Size = New System.Drawing.Size(25, 25)
        Me.DJWizard.TabIndex = 1920
        Me.ToolTip1.SetToolTip(Me.DJWizard, "DJ Collage Mania Wizard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Mago de la Discoteca de C" & _
                "ollage Mania.")
        Me.DJWizard.UseVisualStyleBackColor = False
        '
        'oneplayer
        '
        Me.oneplayer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.oneplayer.BackColor = System.Drawing.Color.Transparent
        Me.oneplayer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.oneplayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oneplayer.FlatAppearance.BorderSize = 0
        Me.oneplayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oneplayer.ForeColor = System.Drawing.Color.Black
        Me.oneplayer.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.oneplayer.Location = New System.Drawing.Point(81, 14)
        Me.oneplayer.Name = "oneplayer"
        Me.oneplayer.Size = New System.Drawing.Size(25, 25)
        Me.oneplayer.TabIndex = 1922
        Me.ToolTip1.SetToolTip(Me.oneplayer, "Use One Player for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar un Reproductor para l" & _
                 "a Discoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.oneplayer.UseVisualStyleBackColor = False
        '
        'twoplayers2
        '
        Me.twoplayers2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.twoplayers2.BackColor = System.Drawing.Color.Transparent
        Me.twoplayers2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.twoplayers2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twoplayers2.FlatAppearance.BorderSize = 0
        Me.twoplayers2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.twoplayers2.ForeColor = System.Drawing.Color.Black
        Me.twoplayers2.Image = Global.PELNELIA.My.Resources.Resources.user_female
        Me.twoplayers2.Location = New System.Drawing.Point(200, 14)
        Me.twoplayers2.Name = "twoplayers2"
        Me.twoplayers2.Size = New System.Drawing.Size(12, 25)
        Me.twoplayers2.TabIndex = 1927
        Me.ToolTip1.SetToolTip(Me.twoplayers2, "Use Two Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar dos Reproductores para la D" & _
                 "iscoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.twoplayers2.UseVisualStyleBackColor = False
        '
        'twoplayers1
        '
        Me.twoplayers1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.twoplayers1.BackColor = System.Drawing.Color.Transparent
        Me.twoplayers1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.twoplayers1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twoplayers1.FlatAppearance.BorderSize = 0
        Me.twoplayers1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.twoplayers1.ForeColor = System.Drawing.Color.Black
        Me.twoplayers1.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.twoplayers1.Location = New System.Drawing.Point(183, 14)
        Me.twoplayers1.Name = "twoplayers1"
        Me.twoplayers1.Size = New System.Drawing.Size(25, 25)
        Me.twoplayers1.TabIndex = 1929
        Me.ToolTip1.SetToolTip(Me.twoplayers1, "Use Two Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar dos Reproductores para la D" & _
                 "iscoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania.")
        Me.twoplayers1.UseVisualStyleBackColor = False
        '
        'eightplayers3
        '
        Me.eightplayers3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.eightplayers3.BackColor = System.Drawing.Color.Transparent
        Me.eightplayers3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.eightplayers3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eightplayers3.FlatAppearance.BorderSize = 0
        Me.eightplayers3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eightplayers3.ForeColor = System.Drawing.Color.Black
        Me.eightplayers3.Image = Global.PELNELIA.My.Resources.Resources.group
        Me.eightplayers3.Location = New System.Drawing.Point(464, 15)
        Me.eightplayers3.Name = "eightplayers3"
        Me.eightplayers3.Size = New System.Drawing.Size(12, 25)
        Me.eightplayers3.TabIndex = 1930
        Me.ToolTip1.SetToolTip(Me.eightplayers3, "Use Eight Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar Ocho Reproductores para" & _
                 " la Discoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.eightplayers3.UseVisualStyleBackColor = False
        '
        'eightplayers4
        '
        Me.eightplayers4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.eightplayers4.BackColor = System.Drawing.Color.Transparent
        Me.eightplayers4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.eightplayers4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eightplayers4.FlatAppearance.BorderSize = 0
        Me.eightplayers4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eightplayers4.ForeColor = System.Drawing.Color.Black
        Me.eightplayers4.Image = Global.PELNELIA.My.Resources.Resources.group
        Me.eightplayers4.Location = New System.Drawing.Point(476, 15)
        Me.eightplayers4.Name = "eightplayers4"
        Me.eightplayers4.Size = New System.Drawing.Size(12, 25)
        Me.eightplayers4.TabIndex = 1932
        Me.ToolTip1.SetToolTip(Me.eightplayers4, "Use Eight Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar Ocho Reproductores para" & _
                 " la Discoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.eightplayers4.UseVisualStyleBackColor = False
        '
        'eightplayers2
        '
        Me.eightplayers2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.eightplayers2.BackColor = System.Drawing.Color.Transparent
        Me.eightplayers2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.eightplayers2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eightplayers2.FlatAppearance.BorderSize = 0
        Me.eightplayers2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eightplayers2.ForeColor = System.Drawing.Color.Black
        Me.eightplayers2.Image = Global.PELNELIA.My.Resources.Resources.group
        Me.eightplayers2.Location = New System.Drawing.Point(371, 14)
        Me.eightplayers2.Name = "eightplayers2"
        Me.eightplayers2.Size = New System.Drawing.Size(12, 25)
        Me.eightplayers2.TabIndex = 1934
        Me.ToolTip1.SetToolTip(Me.eightplayers2, "Use Eight Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar Ocho Reproductores para" & _
                 " la Discoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.eightplayers2.UseVisualStyleBackColor = False
        '
        'eightplayers1
        '
        Me.eightplayers1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.eightplayers1.BackColor = System.Drawing.Color.Transparent
        Me.eightplayers1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.eightplayers1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eightplayers1.FlatAppearance.BorderSize = 0
        Me.eightplayers1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eightplayers1.ForeColor = System.Drawing.Color.Black
        Me.eightplayers1.Image = Global.PELNELIA.My.Resources.Resources.group
        Me.eightplayers1.Location = New System.Drawing.Point(359, 14)
        Me.eightplayers1.Name = "eightplayers1"
        Me.eightplayers1.Size = New System.Drawing.Size(12, 25)
        Me.eightplayers1.TabIndex = 1933
        Me.ToolTip1.SetToolTip(Me.eightplayers1, "Use Eight Players for the Collage Mania automatic DJ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar Ocho Reproductores para" & _
                 " la Discoteca automática" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Collage Mania." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.eightplayers1.UseVisualStyleBackColor = False
        '
        'CompactView
        '
        Me.CompactView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CompactView.BackColor = System.Drawing.Color.Transparent
        Me.CompactView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CompactView.Image = Global.PELNELIA.My.Resources.Resources.cog
        Me.CompactView.Location = New System.Drawing.Point(535, 99)
        Me.CompactView.Name = "CompactView"
        Me.CompactView.Size = New System.Drawing.Size(16, 16)
        Me.CompactView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompactView.TabIndex = 1895
        Me.CompactView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CompactView, "Set the Main Controller in Collage III mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner el Controlador Principal en " & _
                "Modo Collage III.")
        '
        'ScanTiming
        '
        Me.ScanTiming.BackColor = System.Drawing.Color.White
        Me.ScanTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScanTiming.ForeColor = System.Drawing.Color.Maroon
        Me.ScanTiming.Location = New System.Drawing.Point(452, 19)
        Me.ScanTiming.Name = "ScanTiming"
        Me.ScanTiming.Size = New System.Drawing.Size(48, 21)
        Me.ScanTiming.TabIndex = 1898
        Me.ScanTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ScanTiming, "Enter  Scan time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el tiempo de Rastreo.")
        '
        'MainPScanActv
        '
        Me.MainPScanActv.AutoSize = True
        Me.MainPScanActv.BackColor = System.Drawing.Color.Black
        Me.MainPScanActv.FlatAppearance.BorderSize = 0
        Me.MainPScanActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPScanActv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPScanActv.ForeColor = System.Drawing.Color.White
        Me.MainPScanActv.Location = New System.Drawing.Point(150, 21)
        Me.MainPScanActv.Name = "MainPScanActv"
        Me.MainPScanActv.Size = New System.Drawing.Size(79, 17)
        Me.MainPScanActv.TabIndex = 1897
        Me.MainPScanActv.Text = "Main Player"
        Me.ToolTip1.SetToolTip(Me.MainPScanActv, "Switch audio between the Main Player and Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Intercambiar audio entre el Rep" & _
                 "roductor Principal y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Reproductor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainPScanActv.UseVisualStyleBackColor = False
        '
        'TwoPScanActv
        '
        Me.TwoPScanActv.AutoSize = True
        Me.TwoPScanActv.BackColor = System.Drawing.Color.Black
        Me.TwoPScanActv.FlatAppearance.BorderSize = 0
        Me.TwoPScanActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TwoPScanActv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoPScanActv.ForeColor = System.Drawing.Color.White
        Me.TwoPScanActv.Location = New System.Drawing.Point(241, 21)
        Me.TwoPScanActv.Name = "TwoPScanActv"
        Me.TwoPScanActv.Size = New System.Drawing.Size(66, 17)
        Me.TwoPScanActv.TabIndex = 1899
        Me.TwoPScanActv.Text = "2 Players"
        Me.ToolTip1.SetToolTip(Me.TwoPScanActv, "Switch audio between Player 1 and Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Intercambiar audio entre el Rep" & _
                 "roductor 1 y el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 2.")
        Me.TwoPScanActv.UseVisualStyleBackColor = False
        '
        'EightPScanActv
        '
        Me.EightPScanActv.AutoSize = True
        Me.EightPScanActv.BackColor = System.Drawing.Color.Black
        Me.EightPScanActv.FlatAppearance.BorderSize = 0
        Me.EightPScanActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EightPScanActv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EightPScanActv.ForeColor = System.Drawing.Color.White
        Me.EightPScanActv.Location = New System.Drawing.Point(316, 21)
        Me.EightPScanActv.Name = "EightPScanActv"
        Me.EightPScanActv.Size = New System.Drawing.Size(66, 17)
        Me.EightPScanActv.TabIndex = 1903
        Me.EightPScanActv.Text = "8 Players"
        Me.ToolTip1.SetToolTip(Me.EightPScanActv, "Switch audio between Players 1 threw 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Intercambiar audio entre los Repr" & _
                 "oductores 1 al 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.EightPScanActv.UseVisualStyleBackColor = False
        '
        'FolderWizard
        '
        Me.FolderWizard.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FolderWizard.BackColor = System.Drawing.Color.Transparent
        Me.FolderWizard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FolderWizard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FolderWizard.FlatAppearance.BorderSize = 0
        Me.FolderWizard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FolderWizard.ForeColor = System.Drawing.Color.Black
        Me.FolderWizard.Image = Global.PELNELIA.My.Resources.Resources.folder_document
        Me.FolderWizard.Location = New System.Drawing.Point(355, 18)
        Me.FolderWizard.Name = "FolderWizard"
        Me.FolderWizard.Size = New System.Drawing.Size(25, 25)
        Me.FolderWizard.TabIndex = 1923
        Me.ToolTip1.SetToolTip(Me.FolderWizard, "Make a folder using the Collage Mania Wizard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Crear carpetas usando el Mago de" & _
                 " Collage Mania.")
        Me.FolderWizard.UseVisualStyleBackColor = False
        '
        'ResetPlysViewers
        '
        Me.ResetPlysViewers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetPlysViewers.BackColor = System.Drawing.Color.Transparent
        Me.ResetPlysViewers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetPlysViewers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetPlysViewers.FlatAppearance.BorderSize = 0
        Me.ResetPlysViewers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetPlysViewers.ForeColor = System.Drawing.Color.Black
        Me.ResetPlysViewers.Image = Global.PELNELIA.My.Resources.Resources.sport_golf
        Me.ResetPlysViewers.Location = New System.Drawing.Point(6, 31)
        Me.ResetPlysViewers.Name = "ResetPlysViewers"
        Me.ResetPlysViewers.Size = New System.Drawing.Size(17, 17)
        Me.ResetPlysViewers.TabIndex = 1908
        Me.ToolTip1.SetToolTip(Me.ResetPlysViewers, "Colocar los visualizadores de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores a sus localizaciones inic" & _
                "iales.")
        Me.ResetPlysViewers.UseVisualStyleBackColor = False
        '
        'ScanActv
        '
        Me.ScanActv.AutoSize = True
        Me.ScanActv.BackColor = System.Drawing.Color.Black
        Me.ScanActv.FlatAppearance.BorderSize = 0
        Me.ScanActv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanActv.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanActv.ForeColor = System.Drawing.Color.White
        Me.ScanActv.Location = New System.Drawing.Point(11, 21)
        Me.ScanActv.Name = "ScanActv"
        Me.ScanActv.Size = New System.Drawing.Size(120, 17)
        Me.ScanActv.TabIndex = 1904
        Me.ScanActv.Text = "Start Selections Scan"
        Me.ToolTip1.SetToolTip(Me.ScanActv, "Start Selections Scanning on the selected Players." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comenzar el Escaneo de Sele" & _
                 "cciones en los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores escogidos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ScanActv.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(29, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(232, 15)
        Me.Label14.TabIndex = 1902
        Me.Label14.Text = "Reset the video screens to their initial locations"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Title = "Collage Mania Front Page"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 47)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(525, 89)
        Me.TabControl1.TabIndex = 1893
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage13.Controls.Add(Me.Label25)
        Me.TabPage13.Controls.Add(Me.FolderWizard)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.DJWizard)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Button2)
        Me.TabPage13.Controls.Add(Me.CollageWizard)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(517, 63)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Collage Mania Wizard"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(386, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 15)
        Me.Label25.TabIndex = 1924
        Me.Label25.Text = "Make a Folder Wizard"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(325, 23)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(1, 20)
        Me.Button4.TabIndex = 1922
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(234, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 15)
        Me.Label22.TabIndex = 1921
        Me.Label22.Text = "DJ Wizard"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(21, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 15)
        Me.Label20.TabIndex = 1917
        Me.Label20.Text = "Collage Wizard"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(163, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(1, 20)
        Me.Button2.TabIndex = 1916
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.Black
        Me.TabPage14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.GroupBox6)
        Me.TabPage14.ForeColor = System.Drawing.Color.White
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(517, 63)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "DJ Automation"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox6.Controls.Add(Me.eightplayers2)
        Me.GroupBox6.Controls.Add(Me.eightplayers1)
        Me.GroupBox6.Controls.Add(Me.TPlayers)
        Me.GroupBox6.Controls.Add(Me.twoplayers2)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.OPlayer)
        Me.GroupBox6.Controls.Add(Me.oneplayer)
        Me.GroupBox6.Controls.Add(Me.twoplayers1)
        Me.GroupBox6.Controls.Add(Me.eightplayers4)
        Me.GroupBox6.Controls.Add(Me.eightplayers3)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(506, 50)
        Me.GroupBox6.TabIndex = 1892
        Me.GroupBox6.TabStop = False
        '
        'TPlayers
        '
        Me.TPlayers.AutoSize = True
        Me.TPlayers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPlayers.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPlayers.Location = New System.Drawing.Point(219, 20)
        Me.TPlayers.Name = "TPlayers"
        Me.TPlayers.Size = New System.Drawing.Size(65, 15)
        Me.TPlayers.TabIndex = 1928
        Me.TPlayers.Text = "Two Players"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(389, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 15)
        Me.Label21.TabIndex = 1926
        Me.Label21.Text = "Eight Players"
        '
        'OPlayer
        '
        Me.OPlayer.AutoSize = True
        Me.OPlayer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPlayer.Location = New System.Drawing.Point(19, 20)
        Me.OPlayer.Name = "OPlayer"
        Me.OPlayer.Size = New System.Drawing.Size(60, 15)
        Me.OPlayer.TabIndex = 1924
        Me.OPlayer.Text = "One Player"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Black
        Me.TabPage11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub

End Class
